''' <summary>
''' Texts and symbols shared by the parts: OLE DB schema names and pieces of messages.
''' </summary>
Public Class CommonConstants
    Public Class Labels
        Public Const Table As String = "TABLE"
        Public Const TableName As String = "TABLE_NAME"
        Public Const BlankText As String = " "
        Public Const LineBreak As String = vbCrLf
    End Class

    Public Class Symbols
        Public Const Backslash As String = "\"
        Public Const RoundBracketOpen As String = "("
    End Class
End Class
