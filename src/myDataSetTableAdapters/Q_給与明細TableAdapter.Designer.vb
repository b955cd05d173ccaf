Option Strict Off
Option Explicit On

Namespace myDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Q_給与明細TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Q_給与明細"
            tableMapping.ColumnMappings.Add("事業所名称", "事業所名称")
            tableMapping.ColumnMappings.Add("元号月度", "元号月度")
            tableMapping.ColumnMappings.Add("日付", "日付")
            tableMapping.ColumnMappings.Add("支払日", "支払日")
            tableMapping.ColumnMappings.Add("賃金TYPE", "賃金TYPE")
            tableMapping.ColumnMappings.Add("社員ID", "社員ID")
            tableMapping.ColumnMappings.Add("社員番号", "社員番号")
            tableMapping.ColumnMappings.Add("姓", "姓")
            tableMapping.ColumnMappings.Add("名", "名")
            tableMapping.ColumnMappings.Add("出勤日数", "出勤日数")
            tableMapping.ColumnMappings.Add("有給日数", "有給日数")
            tableMapping.ColumnMappings.Add("欠勤日数", "欠勤日数")
            tableMapping.ColumnMappings.Add("特別休暇日数", "特別休暇日数")
            tableMapping.ColumnMappings.Add("遅早時間", "遅早時間")
            tableMapping.ColumnMappings.Add("就業1", "就業1")
            tableMapping.ColumnMappings.Add("就業2", "就業2")
            tableMapping.ColumnMappings.Add("就業3", "就業3")
            tableMapping.ColumnMappings.Add("就業4", "就業4")
            tableMapping.ColumnMappings.Add("就業5", "就業5")
            tableMapping.ColumnMappings.Add("就業6", "就業6")
            tableMapping.ColumnMappings.Add("就業7", "就業7")
            tableMapping.ColumnMappings.Add("就業8", "就業8")
            tableMapping.ColumnMappings.Add("就業9", "就業9")
            tableMapping.ColumnMappings.Add("就業10", "就業10")
            tableMapping.ColumnMappings.Add("就業金額1", "就業金額1")
            tableMapping.ColumnMappings.Add("就業金額2", "就業金額2")
            tableMapping.ColumnMappings.Add("就業金額3", "就業金額3")
            tableMapping.ColumnMappings.Add("就業金額4", "就業金額4")
            tableMapping.ColumnMappings.Add("就業金額5", "就業金額5")
            tableMapping.ColumnMappings.Add("就業金額6", "就業金額6")
            tableMapping.ColumnMappings.Add("就業金額7", "就業金額7")
            tableMapping.ColumnMappings.Add("就業金額8", "就業金額8")
            tableMapping.ColumnMappings.Add("就業金額9", "就業金額9")
            tableMapping.ColumnMappings.Add("就業金額10", "就業金額10")
            tableMapping.ColumnMappings.Add("手当1", "手当1")
            tableMapping.ColumnMappings.Add("手当2", "手当2")
            tableMapping.ColumnMappings.Add("手当3", "手当3")
            tableMapping.ColumnMappings.Add("手当4", "手当4")
            tableMapping.ColumnMappings.Add("手当5", "手当5")
            tableMapping.ColumnMappings.Add("手当6", "手当6")
            tableMapping.ColumnMappings.Add("手当7", "手当7")
            tableMapping.ColumnMappings.Add("手当8", "手当8")
            tableMapping.ColumnMappings.Add("手当9", "手当9")
            tableMapping.ColumnMappings.Add("手当10", "手当10")
            tableMapping.ColumnMappings.Add("手当11", "手当11")
            tableMapping.ColumnMappings.Add("手当12", "手当12")
            tableMapping.ColumnMappings.Add("手当13", "手当13")
            tableMapping.ColumnMappings.Add("手当14", "手当14")
            tableMapping.ColumnMappings.Add("手当15", "手当15")
            tableMapping.ColumnMappings.Add("有給手当", "有給手当")
            tableMapping.ColumnMappings.Add("通勤手当", "通勤手当")
            tableMapping.ColumnMappings.Add("増減1", "増減1")
            tableMapping.ColumnMappings.Add("増減2", "増減2")
            tableMapping.ColumnMappings.Add("増減3", "増減3")
            tableMapping.ColumnMappings.Add("控除1", "控除1")
            tableMapping.ColumnMappings.Add("控除2", "控除2")
            tableMapping.ColumnMappings.Add("控除3", "控除3")
            tableMapping.ColumnMappings.Add("控除4", "控除4")
            tableMapping.ColumnMappings.Add("控除5", "控除5")
            tableMapping.ColumnMappings.Add("控除6", "控除6")
            tableMapping.ColumnMappings.Add("控除7", "控除7")
            tableMapping.ColumnMappings.Add("控除8", "控除8")
            tableMapping.ColumnMappings.Add("控除9", "控除9")
            tableMapping.ColumnMappings.Add("控除10", "控除10")
            tableMapping.ColumnMappings.Add("控除11", "控除11")
            tableMapping.ColumnMappings.Add("控除12", "控除12")
            tableMapping.ColumnMappings.Add("控除13", "控除13")
            tableMapping.ColumnMappings.Add("控除14", "控除14")
            tableMapping.ColumnMappings.Add("控除15", "控除15")
            tableMapping.ColumnMappings.Add("控除16", "控除16")
            tableMapping.ColumnMappings.Add("控除17", "控除17")
            tableMapping.ColumnMappings.Add("控除18", "控除18")
            tableMapping.ColumnMappings.Add("控除19", "控除19")
            tableMapping.ColumnMappings.Add("控除20", "控除20")
            tableMapping.ColumnMappings.Add("総支給金額", "総支給金額")
            tableMapping.ColumnMappings.Add("課税給与額", "課税給与額")
            tableMapping.ColumnMappings.Add("控除合計額", "控除合計額")
            tableMapping.ColumnMappings.Add("差引支給額", "差引支給額")
            tableMapping.ColumnMappings.Add("メモ", "メモ")
            tableMapping.ColumnMappings.Add("年末調整過不足", "年末調整過不足")
            tableMapping.ColumnMappings.Add("前月繰越額", "前月繰越額")
            tableMapping.ColumnMappings.Add("調整額", "調整額")
            tableMapping.ColumnMappings.Add("実際支給額", "実際支給額")
            tableMapping.ColumnMappings.Add("補助データ1", "補助データ1")
            tableMapping.ColumnMappings.Add("補助データ2", "補助データ2")
            tableMapping.ColumnMappings.Add("補助データ3", "補助データ3")
            tableMapping.ColumnMappings.Add("補助データ4", "補助データ4")
            tableMapping.ColumnMappings.Add("欠勤日数2", "欠勤日数2")
            tableMapping.ColumnMappings.Add("部門ID", "部門ID")
            tableMapping.ColumnMappings.Add("部門の順番", "部門の順番")
            tableMapping.ColumnMappings.Add("部門名", "部門名")
            tableMapping.ColumnMappings.Add("メールアドレス", "メールアドレス")
            tableMapping.ColumnMappings.Add("給与明細書発行", "給与明細書発行")
            tableMapping.ColumnMappings.Add("控除名称1", "控除名称1")
            tableMapping.ColumnMappings.Add("控除名称2", "控除名称2")
            tableMapping.ColumnMappings.Add("控除名称3", "控除名称3")
            tableMapping.ColumnMappings.Add("控除名称4", "控除名称4")
            tableMapping.ColumnMappings.Add("控除名称5", "控除名称5")
            tableMapping.ColumnMappings.Add("控除名称6", "控除名称6")
            tableMapping.ColumnMappings.Add("控除名称7", "控除名称7")
            tableMapping.ColumnMappings.Add("控除名称8", "控除名称8")
            tableMapping.ColumnMappings.Add("控除名称9", "控除名称9")
            tableMapping.ColumnMappings.Add("控除名称10", "控除名称10")
            tableMapping.ColumnMappings.Add("控除名称11", "控除名称11")
            tableMapping.ColumnMappings.Add("控除名称12", "控除名称12")
            tableMapping.ColumnMappings.Add("控除名称13", "控除名称13")
            tableMapping.ColumnMappings.Add("控除名称14", "控除名称14")
            tableMapping.ColumnMappings.Add("控除名称15", "控除名称15")
            tableMapping.ColumnMappings.Add("控除名称16", "控除名称16")
            tableMapping.ColumnMappings.Add("控除名称17", "控除名称17")
            tableMapping.ColumnMappings.Add("控除名称18", "控除名称18")
            tableMapping.ColumnMappings.Add("控除名称19", "控除名称19")
            tableMapping.ColumnMappings.Add("控除名称20", "控除名称20")
            tableMapping.ColumnMappings.Add("手当名称1", "手当名称1")
            tableMapping.ColumnMappings.Add("手当名称2", "手当名称2")
            tableMapping.ColumnMappings.Add("手当名称3", "手当名称3")
            tableMapping.ColumnMappings.Add("手当名称4", "手当名称4")
            tableMapping.ColumnMappings.Add("手当名称5", "手当名称5")
            tableMapping.ColumnMappings.Add("手当名称6", "手当名称6")
            tableMapping.ColumnMappings.Add("手当名称7", "手当名称7")
            tableMapping.ColumnMappings.Add("手当名称8", "手当名称8")
            tableMapping.ColumnMappings.Add("手当名称9", "手当名称9")
            tableMapping.ColumnMappings.Add("手当名称10", "手当名称10")
            tableMapping.ColumnMappings.Add("手当名称11", "手当名称11")
            tableMapping.ColumnMappings.Add("手当名称12", "手当名称12")
            tableMapping.ColumnMappings.Add("手当名称13", "手当名称13")
            tableMapping.ColumnMappings.Add("手当名称14", "手当名称14")
            tableMapping.ColumnMappings.Add("手当名称15", "手当名称15")
            tableMapping.ColumnMappings.Add("就業名称1", "就業名称1")
            tableMapping.ColumnMappings.Add("就業名称2", "就業名称2")
            tableMapping.ColumnMappings.Add("就業名称3", "就業名称3")
            tableMapping.ColumnMappings.Add("就業名称4", "就業名称4")
            tableMapping.ColumnMappings.Add("就業名称5", "就業名称5")
            tableMapping.ColumnMappings.Add("就業名称6", "就業名称6")
            tableMapping.ColumnMappings.Add("就業名称7", "就業名称7")
            tableMapping.ColumnMappings.Add("就業名称8", "就業名称8")
            tableMapping.ColumnMappings.Add("就業名称9", "就業名称9")
            tableMapping.ColumnMappings.Add("就業名称10", "就業名称10")
            tableMapping.ColumnMappings.Add("休業手当金額", "休業手当金額")
            tableMapping.ColumnMappings.Add("休業控除", "休業控除")
            tableMapping.ColumnMappings.Add("休業名称", "休業名称")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.teldaFen.My.MySettings.Default.Seagull_SyainTempConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          [T_給与明細票明細].事業所名称, [T_給与明細票明細].元号月度, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & "                      [T_給与明細票明細].日"& _ 
                "付, [T_給与明細票明細].支払日, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & "                    "& _ 
                "  [T_給与明細票明細].賃金TYPE, [T_給与明細票明細].社員ID, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].社員番号, [T_給与明細票明細].姓, [T_給与明細票明細].名, "& Global.Microsoft.VisualBasic.ChrW(13) & ""& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(10) & "                      [T_給与明細票明細].出勤日数, [T_給与明細票明細].有給日数, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].欠勤日数, [T_給与明細票明細].特別休暇日数, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].遅早時間, [T_給与明細票明細].就業1, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].就業2, [T_給与明細票明細].就業3, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].就業4, [T_給与明細票明細].就業5, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].就業6, [T_給与明細票明細].就業7, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].就業8, [T_給与明細票明細].就業9, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].就業10, [T_給与明細票明細].就業金額1, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].就業金額2, [T_給与明細票明細].就業金額3, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].就業金額4, [T_給与明細票明細].就業金額5, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].就業金額6, [T_給与明細票明細].就業金額7, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].就業金額8, [T_給与明細票明細].就業金額9, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].就業金額10, [T_給与明細票明細].手当1, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].手当2, [T_給与明細票明細].手当3, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].手当4, [T_給与明細票明細].手当5, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].手当6, [T_給与明細票明細].手当7, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].手当8, [T_給与明細票明細].手当9, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].手当10, [T_給与明細票明細].手当11, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].手当12, [T_給与明細票明細].手当13, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].手当14, [T_給与明細票明細].手当15, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].有給手当, [T_給与明細票明細].通勤手当, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].増減1, [T_給与明細票明細].増減2, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].増減3, [T_給与明細票明細].控除1, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].控除2, [T_給与明細票明細].控除3, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].控除4, [T_給与明細票明細].控除5, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].控除6, [T_給与明細票明細].控除7, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].控除8, [T_給与明細票明細].控除9, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].控除10, [T_給与明細票明細].控除11, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].控除12, [T_給与明細票明細].控除13, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].控除14, [T_給与明細票明細].控除15, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].控除16, [T_給与明細票明細].控除17, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].控除18, [T_給与明細票明細].控除19, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].控除20, [T_給与明細票明細].総支給金額, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].課税給与額, [T_給与明細票明細].控除合計額, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].差引支給額, [T_給与明細票明細].メモ, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].年末調整過不足, [T_給与明細票明細].前月繰越額, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].調整額, [T_給与明細票明細].実際支給額, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].補助データ1, [T_給与明細票明細].補助データ2, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].補助データ3, [T_給与明細票明細].補助データ4, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].欠勤日数2, [T_給与明細票明細].部門ID, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].部門の順番, [T_給与明細票明細].部門名, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].メールアドレス, [T_給与明細票明細].給与明細書発行, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_控除名称].控除名称1, [T_控除名称].控除名称2, [T_控除名称].控除名称3, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_控除名称].控除名称4, [T_控除名称].控除名称5, [T_控除名称].控除名称6, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_控除名称].控除名称7, [T_控除名称].控除名称8, [T_控除名称].控除名称9, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_控除名称].控除名称10, [T_控除名称].控除名称11, [T_控除名称].控除名称12, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_控除名称].控除名称13, [T_控除名称].控除名称14, [T_控除名称].控除名称15, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_控除名称].控除名称16, [T_控除名称].控除名称17, [T_控除名称].控除名称18, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_控除名"& _ 
                "称].控除名称19, [T_控除名称].控除名称20, [T_手当名称].手当名称1, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_手当名称].手当名称2, [T_手当名称].手当名称3, [T_手当名称].手当名称4, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_手当名称].手当名称5, [T_手当名称].手当名称6, [T_手当名称].手当名称7, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_手当名称].手当名称8, [T_手当名称].手当名称9, [T_手当名称].手当名称10, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_手当名称].手当名称11, [T_手当名称].手当名称12, [T_手当名称].手当名称13, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_手当名称].手当名称14, [T_手当名称].手当名称15, [T_就業名称].就業名称1, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_就業名称].就業名称2, [T_就業名称].就業名称3, [T_就業名称].就業名称4, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_就業名称].就業名称5, [T_就業名称].就業名称6, [T_就業名称].就業名称7, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_就業名称].就業名称8, [T_就業名称].就業名称9, [T_就業名称].就業名称10, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_給与明細票明細].休業手当金額, [T_給与明細票明細].休業控除, "& Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
                "                      [T_手当"& _ 
                "名称].休業名称"&Global.Microsoft.VisualBasic.ChrW(13)&""&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                "            [T_給与明細票明細], [T_控除名称], [T_手当名称], [T_就業名称]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As myDataSet.Q_給与明細DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As myDataSet.Q_給与明細DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As myDataSet.Q_給与明細DataTable = New myDataSet.Q_給与明細DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
