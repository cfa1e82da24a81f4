Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmSpanishRegularVerbsCompound
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Visual Basic names are case-insensitive, so the lowercase components used in Dispose is this
    ''' same field.
    ''' </summary>
    Private Components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With this attribute the debugger steps over Dispose instead of stopping inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose; during finalization other
        ' managed objects may already be gone, so they are left alone.
        If disposing Then
            ' The container stays Nothing when the form holds no components that need it, so the
            ' check avoids a NullReferenceException.
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call must run on both paths, because it releases the window handle and the
        ' form's child controls.
        MyBase.Dispose(disposing)
    End Sub
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Each tense has one answer box per person, named tense followed by person: YO, TU, UD,
    ''' NOSOTROS, VOSOTROS, UDS. A seven-tense grid therefore needs 42 boxes, and renaming a box
    ''' breaks that pattern.
    ''' </summary>
    Friend WithEvents PastPerfectSubjunctiveTU As System.Windows.Forms.TextBox
    Friend WithEvents PastPerfectSubjunctiveUD As System.Windows.Forms.TextBox
    Friend WithEvents PastPerfectSubjunctiveNOSOTROS As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBoxArray groups text boxes under one indexed name, so a single handler can serve every
    ''' box in the group.
    ''' </summary>
    Public WithEvents txtFields As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Friend WithEvents PresentPerfectIndicativeTU As System.Windows.Forms.TextBox
    Friend WithEvents PresentPerfectIndicativeUD As System.Windows.Forms.TextBox
    Friend WithEvents PresentPerfectIndicativeNOSOTROS As System.Windows.Forms.TextBox
    Friend WithEvents PresentPerfectIndicativeVOSOTROS As System.Windows.Forms.TextBox
    Friend WithEvents PresentPerfectIndicativeUDS As System.Windows.Forms.TextBox
    Friend WithEvents PastPerfectSubjunctiveVOSOTROS As System.Windows.Forms.TextBox
    Friend WithEvents PastPerfectSubjunctiveUDS As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The numeric suffixes of the labels below are not contiguous, so code should not assume a
    ''' dense range from zero.
    ''' </summary>
    Public WithEvents lblLabels As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Private WithEvents _lblLabels_73 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_66 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_59 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_55 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_80 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_28 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_27 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_26 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_25 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_24 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_23 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_21 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_20 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_19 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_18 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_17 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_16 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_14 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_13 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_12 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_11 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_10 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_9 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_50 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_49 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_41 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_40 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_39 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_36 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_34 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_33 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_32 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_31 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_30 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_29 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_7 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_6 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_5 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_4 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_3 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_2 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_42 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_43 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_44 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_45 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_46 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_47 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_94 As System.Windows.Forms.Label
    Public WithEvents btnCancel As System.Windows.Forms.Button
    Public WithEvents btnSave As System.Windows.Forms.Button
    Public WithEvents btnEdit As System.Windows.Forms.Button
    Public WithEvents btnAddNew As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents btnClose As System.Windows.Forms.Button
    Public WithEvents btnShowAnswers As System.Windows.Forms.Button
    Public WithEvents lstVerbs As System.Windows.Forms.ListBox
    Friend WithEvents PresentPerfectIndicativeYO As System.Windows.Forms.TextBox
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents txtEng As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents txtInf As System.Windows.Forms.TextBox
#End Region

    Private CurrentVerbType As SpanishVerbType
    ''' <summary>
    ''' This stays Nothing until a recordset is opened. Any member access before that raises an
    ''' exception.
    ''' </summary>
    Private rs As DAO.Recordset
    ''' <summary>
    ''' Hashtable is not generic, so its keys and values are typed Object. Under Option Strict Off
    ''' they convert implicitly at run time, and a wrong type shows up only then.
    ''' </summary>
    Private Answers As Hashtable
    ''' <summary>
    ''' A Boolean field starts as False, so the form begins outside any clearing pass.
    ''' </summary>
    Private ClearingAll As Boolean
End Class
