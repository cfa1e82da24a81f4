Partial Public Class frmVocabTrainer
    Inherits System.Windows.Forms.Form

#Region "Form Elements"
#End Region

End Class
