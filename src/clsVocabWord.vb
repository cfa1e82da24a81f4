''' <summary>
''' One word pair of a stack: the first language's word and its translation.
''' </summary>
Public Class clsVocabWord
    Public English As String
    Public Foreign As String

    Sub New(ByVal inEnglish As String, ByVal inForeign As String)
        English = inEnglish
        Foreign = inForeign
    End Sub
End Class
