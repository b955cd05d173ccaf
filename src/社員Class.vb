''' <summary>
''' Plain employee record kept in public fields with no validation.
''' </summary>
Public Class 社員Class


    Public ID As Integer
    Public 社員番号 As Integer
    Public firstName As String
    Public lastName As String
    Public eMeile As String

End Class
