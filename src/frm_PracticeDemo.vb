' Declares the form's controls (text boxes, list boxes, combo boxes, a button, a label and a
' progress bar) as fields, plus two integer fields, and handles construction and teardown. The
' constructor runs InitializeComponent before anything else. Dispose releases the components
' container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_PracticeDemo
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events, and assigning a new control
    ''' to a field moves those bindings to it.
    ''' </summary>
    Friend WithEvents txt_OptBMar As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptAMar As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar_Searching As System.Windows.Forms.ProgressBar
    Friend WithEvents combo_EndQues As System.Windows.Forms.ComboBox
    Friend WithEvents combo_startQues As System.Windows.Forms.ComboBox
    Friend WithEvents btn_SearchQues As System.Windows.Forms.Button
    Friend WithEvents txt_QuesTot As System.Windows.Forms.Label
    Friend WithEvents txt_QuesNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents List_Ques As System.Windows.Forms.ListBox
    Friend WithEvents List_QSN As System.Windows.Forms.ListBox
    Friend WithEvents List_QuesImg As System.Windows.Forms.ListBox
    Friend WithEvents List_OptD_Mar As System.Windows.Forms.ListBox
    Friend WithEvents List_OptC_Mar As System.Windows.Forms.ListBox
    Friend WithEvents List_OptB_Mar As System.Windows.Forms.ListBox
    Friend WithEvents List_Ques_Mar As System.Windows.Forms.ListBox
    Friend WithEvents List_Ans As System.Windows.Forms.ListBox
    Friend WithEvents List_OptA_Mar As System.Windows.Forms.ListBox
    Friend WithEvents List_OptD As System.Windows.Forms.ListBox
    Friend WithEvents List_OptC As System.Windows.Forms.ListBox
    Friend WithEvents List_OptB As System.Windows.Forms.ListBox
    Friend WithEvents List_OptA As System.Windows.Forms.ListBox

    ''' <summary>
    ''' Like any Integer field, these start at zero.
    ''' </summary>
    Dim QuesIndex As Integer
    Dim rc As Integer

    ''' <summary>
    ''' InitializeComponent must run first, because the control fields stay Nothing until it assigns
    ''' them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When Dispose is called from a finalizer, disposing is False and managed objects must not
        ' be touched. components can be Nothing, so it is checked before use.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

End Class
