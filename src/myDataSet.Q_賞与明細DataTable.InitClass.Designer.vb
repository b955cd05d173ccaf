Option Strict Off
Option Explicit On

Partial Public Class myDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_賞与明細DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column事業所名称 = New Global.System.Data.DataColumn("事業所名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column事業所名称)
            Me.column元号月度 = New Global.System.Data.DataColumn("元号月度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column元号月度)
            Me.column日付 = New Global.System.Data.DataColumn("日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日付)
            Me.column支払日 = New Global.System.Data.DataColumn("支払日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払日)
            Me.column賃金TYPE = New Global.System.Data.DataColumn("賃金TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賃金TYPE)
            Me.column社員ID = New Global.System.Data.DataColumn("社員ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社員ID)
            Me.column社員番号 = New Global.System.Data.DataColumn("社員番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社員番号)
            Me.column姓 = New Global.System.Data.DataColumn("姓", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column姓)
            Me.column名 = New Global.System.Data.DataColumn("名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名)
            Me.column出勤日数 = New Global.System.Data.DataColumn("出勤日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出勤日数)
            Me.column有給日数 = New Global.System.Data.DataColumn("有給日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有給日数)
            Me.column欠勤日数 = New Global.System.Data.DataColumn("欠勤日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column欠勤日数)
            Me.column特別休暇日数 = New Global.System.Data.DataColumn("特別休暇日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別休暇日数)
            Me.column遅早時間 = New Global.System.Data.DataColumn("遅早時間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column遅早時間)
            Me.column就業1 = New Global.System.Data.DataColumn("就業1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業1)
            Me.column就業2 = New Global.System.Data.DataColumn("就業2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業2)
            Me.column就業3 = New Global.System.Data.DataColumn("就業3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業3)
            Me.column就業4 = New Global.System.Data.DataColumn("就業4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業4)
            Me.column就業5 = New Global.System.Data.DataColumn("就業5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業5)
            Me.column就業6 = New Global.System.Data.DataColumn("就業6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業6)
            Me.column就業7 = New Global.System.Data.DataColumn("就業7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業7)
            Me.column就業8 = New Global.System.Data.DataColumn("就業8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業8)
            Me.column就業9 = New Global.System.Data.DataColumn("就業9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業9)
            Me.column就業10 = New Global.System.Data.DataColumn("就業10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業10)
            Me.column就業金額1 = New Global.System.Data.DataColumn("就業金額1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業金額1)
            Me.column就業金額2 = New Global.System.Data.DataColumn("就業金額2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業金額2)
            Me.column就業金額3 = New Global.System.Data.DataColumn("就業金額3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業金額3)
            Me.column就業金額4 = New Global.System.Data.DataColumn("就業金額4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業金額4)
            Me.column就業金額5 = New Global.System.Data.DataColumn("就業金額5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業金額5)
            Me.column就業金額6 = New Global.System.Data.DataColumn("就業金額6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業金額6)
            Me.column就業金額7 = New Global.System.Data.DataColumn("就業金額7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業金額7)
            Me.column就業金額8 = New Global.System.Data.DataColumn("就業金額8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業金額8)
            Me.column就業金額9 = New Global.System.Data.DataColumn("就業金額9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業金額9)
            Me.column就業金額10 = New Global.System.Data.DataColumn("就業金額10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業金額10)
            Me.column手当1 = New Global.System.Data.DataColumn("手当1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当1)
            Me.column手当2 = New Global.System.Data.DataColumn("手当2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当2)
            Me.column手当3 = New Global.System.Data.DataColumn("手当3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当3)
            Me.column手当4 = New Global.System.Data.DataColumn("手当4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当4)
            Me.column手当5 = New Global.System.Data.DataColumn("手当5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当5)
            Me.column手当6 = New Global.System.Data.DataColumn("手当6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当6)
            Me.column手当7 = New Global.System.Data.DataColumn("手当7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当7)
            Me.column手当8 = New Global.System.Data.DataColumn("手当8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当8)
            Me.column手当9 = New Global.System.Data.DataColumn("手当9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当9)
            Me.column手当10 = New Global.System.Data.DataColumn("手当10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当10)
            Me.column手当11 = New Global.System.Data.DataColumn("手当11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当11)
            Me.column手当12 = New Global.System.Data.DataColumn("手当12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当12)
            Me.column手当13 = New Global.System.Data.DataColumn("手当13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当13)
            Me.column手当14 = New Global.System.Data.DataColumn("手当14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当14)
            Me.column手当15 = New Global.System.Data.DataColumn("手当15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当15)
            Me.column有給手当 = New Global.System.Data.DataColumn("有給手当", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有給手当)
            Me.column通勤手当 = New Global.System.Data.DataColumn("通勤手当", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通勤手当)
            Me.column増減1 = New Global.System.Data.DataColumn("増減1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column増減1)
            Me.column増減2 = New Global.System.Data.DataColumn("増減2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column増減2)
            Me.column増減3 = New Global.System.Data.DataColumn("増減3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column増減3)
            Me.column控除1 = New Global.System.Data.DataColumn("控除1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除1)
            Me.column控除2 = New Global.System.Data.DataColumn("控除2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除2)
            Me.column控除3 = New Global.System.Data.DataColumn("控除3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除3)
            Me.column控除4 = New Global.System.Data.DataColumn("控除4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除4)
            Me.column控除5 = New Global.System.Data.DataColumn("控除5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除5)
            Me.column控除6 = New Global.System.Data.DataColumn("控除6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除6)
            Me.column控除7 = New Global.System.Data.DataColumn("控除7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除7)
            Me.column控除8 = New Global.System.Data.DataColumn("控除8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除8)
            Me.column控除9 = New Global.System.Data.DataColumn("控除9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除9)
            Me.column控除10 = New Global.System.Data.DataColumn("控除10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除10)
            Me.column控除11 = New Global.System.Data.DataColumn("控除11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除11)
            Me.column控除12 = New Global.System.Data.DataColumn("控除12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除12)
            Me.column控除13 = New Global.System.Data.DataColumn("控除13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除13)
            Me.column控除14 = New Global.System.Data.DataColumn("控除14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除14)
            Me.column控除15 = New Global.System.Data.DataColumn("控除15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除15)
            Me.column控除16 = New Global.System.Data.DataColumn("控除16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除16)
            Me.column控除17 = New Global.System.Data.DataColumn("控除17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除17)
            Me.column控除18 = New Global.System.Data.DataColumn("控除18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除18)
            Me.column控除19 = New Global.System.Data.DataColumn("控除19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除19)
            Me.column控除20 = New Global.System.Data.DataColumn("控除20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除20)
            Me.column総支給金額 = New Global.System.Data.DataColumn("総支給金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column総支給金額)
            Me.column課税給与額 = New Global.System.Data.DataColumn("課税給与額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税給与額)
            Me.column控除合計額 = New Global.System.Data.DataColumn("控除合計額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除合計額)
            Me.column差引支給額 = New Global.System.Data.DataColumn("差引支給額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column差引支給額)
            Me.columnメモ = New Global.System.Data.DataColumn("メモ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメモ)
            Me.column年末調整過不足 = New Global.System.Data.DataColumn("年末調整過不足", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年末調整過不足)
            Me.column前月繰越額 = New Global.System.Data.DataColumn("前月繰越額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前月繰越額)
            Me.column調整額 = New Global.System.Data.DataColumn("調整額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column調整額)
            Me.column実際支給額 = New Global.System.Data.DataColumn("実際支給額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column実際支給額)
            Me.column補助データ1 = New Global.System.Data.DataColumn("補助データ1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column補助データ1)
            Me.column補助データ2 = New Global.System.Data.DataColumn("補助データ2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column補助データ2)
            Me.column補助データ3 = New Global.System.Data.DataColumn("補助データ3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column補助データ3)
            Me.column補助データ4 = New Global.System.Data.DataColumn("補助データ4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column補助データ4)
            Me.column欠勤日数2 = New Global.System.Data.DataColumn("欠勤日数2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column欠勤日数2)
            Me.column部門ID = New Global.System.Data.DataColumn("部門ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部門ID)
            Me.column部門の順番 = New Global.System.Data.DataColumn("部門の順番", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部門の順番)
            Me.column部門名 = New Global.System.Data.DataColumn("部門名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部門名)
            Me.columnメールアドレス = New Global.System.Data.DataColumn("メールアドレス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメールアドレス)
            Me.column賞与明細書発行 = New Global.System.Data.DataColumn("賞与明細書発行", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与明細書発行)
            Me.column手当名称1 = New Global.System.Data.DataColumn("手当名称1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称1)
            Me.column手当名称2 = New Global.System.Data.DataColumn("手当名称2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称2)
            Me.column手当名称3 = New Global.System.Data.DataColumn("手当名称3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称3)
            Me.column手当名称4 = New Global.System.Data.DataColumn("手当名称4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称4)
            Me.column手当名称5 = New Global.System.Data.DataColumn("手当名称5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称5)
            Me.column手当名称6 = New Global.System.Data.DataColumn("手当名称6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称6)
            Me.column手当名称7 = New Global.System.Data.DataColumn("手当名称7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称7)
            Me.column手当名称8 = New Global.System.Data.DataColumn("手当名称8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称8)
            Me.column手当名称9 = New Global.System.Data.DataColumn("手当名称9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称9)
            Me.column手当名称10 = New Global.System.Data.DataColumn("手当名称10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称10)
            Me.column手当名称11 = New Global.System.Data.DataColumn("手当名称11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称11)
            Me.column手当名称12 = New Global.System.Data.DataColumn("手当名称12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称12)
            Me.column手当名称13 = New Global.System.Data.DataColumn("手当名称13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称13)
            Me.column手当名称14 = New Global.System.Data.DataColumn("手当名称14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称14)
            Me.column手当名称15 = New Global.System.Data.DataColumn("手当名称15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当名称15)
            Me.column控除名称1 = New Global.System.Data.DataColumn("控除名称1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称1)
            Me.column控除名称2 = New Global.System.Data.DataColumn("控除名称2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称2)
            Me.column控除名称3 = New Global.System.Data.DataColumn("控除名称3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称3)
            Me.column控除名称4 = New Global.System.Data.DataColumn("控除名称4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称4)
            Me.column控除名称5 = New Global.System.Data.DataColumn("控除名称5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称5)
            Me.column控除名称6 = New Global.System.Data.DataColumn("控除名称6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称6)
            Me.column控除名称7 = New Global.System.Data.DataColumn("控除名称7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称7)
            Me.column控除名称8 = New Global.System.Data.DataColumn("控除名称8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称8)
            Me.column控除名称9 = New Global.System.Data.DataColumn("控除名称9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称9)
            Me.column控除名称10 = New Global.System.Data.DataColumn("控除名称10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称10)
            Me.column控除名称11 = New Global.System.Data.DataColumn("控除名称11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称11)
            Me.column控除名称12 = New Global.System.Data.DataColumn("控除名称12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称12)
            Me.column控除名称13 = New Global.System.Data.DataColumn("控除名称13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称13)
            Me.column控除名称14 = New Global.System.Data.DataColumn("控除名称14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称14)
            Me.column控除名称15 = New Global.System.Data.DataColumn("控除名称15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称15)
            Me.column控除名称16 = New Global.System.Data.DataColumn("控除名称16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称16)
            Me.column控除名称17 = New Global.System.Data.DataColumn("控除名称17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称17)
            Me.column控除名称18 = New Global.System.Data.DataColumn("控除名称18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称18)
            Me.column控除名称19 = New Global.System.Data.DataColumn("控除名称19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称19)
            Me.column控除名称20 = New Global.System.Data.DataColumn("控除名称20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除名称20)
            Me.column事業所名称.MaxLength = 255
            Me.column元号月度.MaxLength = 255
            Me.column姓.MaxLength = 255
            Me.column名.MaxLength = 255
            Me.column遅早時間.MaxLength = 50
            Me.column就業1.MaxLength = 50
            Me.column就業2.MaxLength = 50
            Me.column就業3.MaxLength = 50
            Me.column就業4.MaxLength = 50
            Me.column就業5.MaxLength = 50
            Me.column就業6.MaxLength = 50
            Me.column就業7.MaxLength = 50
            Me.column就業8.MaxLength = 50
            Me.column就業9.MaxLength = 50
            Me.column就業10.MaxLength = 50
            Me.columnメモ.MaxLength = 255
            Me.column部門名.MaxLength = 255
            Me.columnメールアドレス.MaxLength = 100
            Me.column手当名称1.MaxLength = 255
            Me.column手当名称2.MaxLength = 255
            Me.column手当名称3.MaxLength = 255
            Me.column手当名称4.MaxLength = 255
            Me.column手当名称5.MaxLength = 255
            Me.column手当名称6.MaxLength = 255
            Me.column手当名称7.MaxLength = 255
            Me.column手当名称8.MaxLength = 255
            Me.column手当名称9.MaxLength = 255
            Me.column手当名称10.MaxLength = 255
            Me.column手当名称11.MaxLength = 255
            Me.column手当名称12.MaxLength = 255
            Me.column手当名称13.MaxLength = 255
            Me.column手当名称14.MaxLength = 255
            Me.column手当名称15.MaxLength = 255
            Me.column控除名称1.MaxLength = 255
            Me.column控除名称2.MaxLength = 255
            Me.column控除名称3.MaxLength = 255
            Me.column控除名称4.MaxLength = 255
            Me.column控除名称5.MaxLength = 255
            Me.column控除名称6.MaxLength = 255
            Me.column控除名称7.MaxLength = 255
            Me.column控除名称8.MaxLength = 255
            Me.column控除名称9.MaxLength = 255
            Me.column控除名称10.MaxLength = 255
            Me.column控除名称11.MaxLength = 255
            Me.column控除名称12.MaxLength = 255
            Me.column控除名称13.MaxLength = 255
            Me.column控除名称14.MaxLength = 255
            Me.column控除名称15.MaxLength = 255
            Me.column控除名称16.MaxLength = 255
            Me.column控除名称17.MaxLength = 255
            Me.column控除名称18.MaxLength = 255
            Me.column控除名称19.MaxLength = 255
            Me.column控除名称20.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQ_賞与明細Row() As Q_賞与明細Row
            Return CType(Me.NewRow,Q_賞与明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q_賞与明細Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q_賞与明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q_賞与明細RowChangedEvent) Is Nothing) Then
                RaiseEvent Q_賞与明細RowChanged(Me, New Q_賞与明細RowChangeEvent(CType(e.Row,Q_賞与明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q_賞与明細RowChangingEvent) Is Nothing) Then
                RaiseEvent Q_賞与明細RowChanging(Me, New Q_賞与明細RowChangeEvent(CType(e.Row,Q_賞与明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q_賞与明細RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q_賞与明細RowDeleted(Me, New Q_賞与明細RowChangeEvent(CType(e.Row,Q_賞与明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q_賞与明細RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q_賞与明細RowDeleting(Me, New Q_賞与明細RowChangeEvent(CType(e.Row,Q_賞与明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQ_賞与明細Row(ByVal row As Q_賞与明細Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As myDataSet = New myDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Q_賞与明細DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Q_給与明細Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ_給与明細 = CType(Me.Table,Q_給与明細DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 事業所名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_給与明細.事業所名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '事業所名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_給与明細.事業所名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 元号月度() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_給与明細.元号月度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '元号月度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_給与明細.元号月度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日付() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ_給与明細.日付Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '日付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_給与明細.日付Column) = value
            End Set
        End Property
        
    End Class
    
End Class
