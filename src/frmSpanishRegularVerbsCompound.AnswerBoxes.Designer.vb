Partial Class frmSpanishRegularVerbsCompound
    Inherits System.Windows.Forms.Form

    Public WithEvents _lblLabels_87 As System.Windows.Forms.Label
    Public WithEvents PastPerfectSubjunctiveYO As System.Windows.Forms.TextBox
    Public WithEvents PastSubjunctiveTU As System.Windows.Forms.TextBox
    Public WithEvents PastSubjunctiveUD As System.Windows.Forms.TextBox
    Public WithEvents PastSubjunctiveNOSOTROS As System.Windows.Forms.TextBox
    Public WithEvents PastSubjunctiveVOSOTROS As System.Windows.Forms.TextBox
    Public WithEvents PastSubjunctiveUDS As System.Windows.Forms.TextBox
    Public WithEvents PastSubjunctiveYO As System.Windows.Forms.TextBox
    Public WithEvents ConditionalPerfectTU As System.Windows.Forms.TextBox
    Public WithEvents ConditionalPerfectUD As System.Windows.Forms.TextBox
    Public WithEvents ConditionalPerfectNOSOTROS As System.Windows.Forms.TextBox
    Public WithEvents ConditionalPerfectVOSOTROS As System.Windows.Forms.TextBox
    Public WithEvents ConditionalPerfectUDS As System.Windows.Forms.TextBox
    Public WithEvents ConditionalPerfectYO As System.Windows.Forms.TextBox
    Public WithEvents FuturePerfectTU As System.Windows.Forms.TextBox
    Public WithEvents FuturePerfectUD As System.Windows.Forms.TextBox
    Public WithEvents FuturePerfectNOSOTROS As System.Windows.Forms.TextBox
    Public WithEvents FuturePerfectVOSOTROS As System.Windows.Forms.TextBox
    Public WithEvents FuturePerfectUDS As System.Windows.Forms.TextBox
    Public WithEvents FuturePerfectYO As System.Windows.Forms.TextBox
    Public WithEvents PreteritPerfectTU As System.Windows.Forms.TextBox
    Public WithEvents PreteritPerfectUD As System.Windows.Forms.TextBox
    Public WithEvents PreteritPerfectNOSOTROS As System.Windows.Forms.TextBox
    Public WithEvents PreteritPerfectVOSOTROS As System.Windows.Forms.TextBox
    Public WithEvents PreteritPerfectUDS As System.Windows.Forms.TextBox
    Public WithEvents PreteritPerfectYO As System.Windows.Forms.TextBox
    Public WithEvents PastPerfectTU As System.Windows.Forms.TextBox
    Public WithEvents PastPerfectUD As System.Windows.Forms.TextBox
    Public WithEvents PastPerfectNOSOTROS As System.Windows.Forms.TextBox
    Public WithEvents PastPerfectVOSOTROS As System.Windows.Forms.TextBox
    Public WithEvents PastPerfectUDS As System.Windows.Forms.TextBox
    Public WithEvents PastPerfectYO As System.Windows.Forms.TextBox
End Class
