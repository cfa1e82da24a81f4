Imports VocabularyTrainer.UtilityMethods
Imports VocabularyTrainer.GlobalValues
Imports System.Text
Imports System.Web


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmVocabTrainer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The guard is needed because components stays Nothing when the designer has added no
        ' container-based components. Components are only released on the explicit Dispose path,
        ' never during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always runs, even when disposing is False, so the base form still releases its window
        ' handle and native resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means any Handles clause bound to one of these fields moves to the new object
    ''' when the field is reassigned. Replacing a control at runtime keeps its handlers, and setting
    ''' the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbLang As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvStacks As System.Windows.Forms.DataGridView
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents menus1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsAndPreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudySelectedStackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewStackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSelectedStackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedEditingInterfaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToUseVocabularyTrainerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutVocabularyTrainer20ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutVocabularyTrainer20ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteSelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetStackStatisticsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddANewTargetLanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtStackLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents StudyRandomStackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetAllStatisticsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop. Tick handlers
    ''' can touch controls directly, but a long handler stalls the form, and ticks stop while the
    ''' loop is blocked.
    ''' </summary>
    Friend WithEvents refreshTimer As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnterARegisterationCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowMiniTrainerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayWordFallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectRandomStackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayWordMatchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateProblemWordListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Auto resolves to the Unicode entry point on current Windows, so cchBuffer counts characters,
    ''' not bytes, and should match the StringBuilder capacity. The call returns 0 on failure. If
    ''' the buffer is too small, it returns the required length including the terminating null, and
    ''' the buffer contents must not be used. Otherwise it returns the copied length without the
    ''' null. For example, a 120-character capacity and a return of 45 means 45 usable characters.
    ''' </summary>
    Private Declare Auto Function GetShortPathName Lib "kernel32" (ByVal _
        lpszLongPath As String, ByVal lpszShortPath As System.Text.StringBuilder, ByVal cchBuffer As Integer) As Integer

    ''' <summary>
    ''' This connection is not part of the components container, so the Dispose override above does
    ''' not close it. It has to be closed by whatever code opens it. Being Public, it may be used
    ''' from outside this form, so closing it here affects every user.
    ''' </summary>
    Public VocabDatabase As OleDb.OleDbConnection
    Public RandomGenerator As TrueRandom
    ''' <summary>
    ''' A DAO database is a COM object held through interop. Like the OleDb connection, it is
    ''' outside the components list and is not released by Dispose. It also stays separate from
    ''' VocabDatabase, so work done through one connection is not part of a transaction on the
    ''' other.
    ''' </summary>
    Public GrammarDatabase As DAO.Database
    ''' <summary>
    ''' Holding the settings form in a field keeps one instance alive across openings, rather than
    ''' creating a fresh form each time. Closing a form shown modelessly disposes it, so that
    ''' instance cannot be shown again after such a close.
    ''' </summary>
    Public settings As frmSettings
    Private SummaryString As String

    ''' <summary>
    ''' A Boolean field starts as False. Code that relies on it sees False until something
    ''' explicitly sets it, including during events raised while the form is being built.
    ''' </summary>
    Private Initialized As Boolean

End Class
