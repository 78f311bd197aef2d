' Defines a Windows Forms window whose control fields are grouped into two numbered sets, a C set
' and a B set, each with a category box and five text-box pairs numbered 1 through 5, all hosted
' by a tab control. The dialog fields are created together with the form, so each form instance
' keeps one ErrorDialog and one HTMLDialog for its whole lifetime. On load, the form enables btn1.
' Clicking the link label hands a fixed web address to the operating system to open.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' TabControl1 is the container for the six TabPage fields, TabPage1 through TabPage6.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The C fields belong together by their number suffix: txtCcat, then for each n from 1 to 5 a
    ''' txtCsn and txtCpointsn text box with a chkCddn check box. For example, txtCs3, txtCpoints3
    ''' and chkCdd3 form the third row.
    ''' </summary>
    Friend WithEvents txtCcat As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCs1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCpoints1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtCs5 As System.Windows.Forms.TextBox
    Friend WithEvents txtCpoints5 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtCs4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCpoints4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCs3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCpoints3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCs2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCpoints2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkCdd1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCdd5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCdd4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCdd3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCdd2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' The B fields repeat the C layout with txtBcat and the txtBsn and txtBpointsn pairs, but the
    ''' B set has no check boxes.
    ''' </summary>
    Friend WithEvents txtBs5 As System.Windows.Forms.TextBox
    Friend WithEvents txtBpoints5 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtBs4 As System.Windows.Forms.TextBox
    Friend WithEvents txtBpoints4 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtBs3 As System.Windows.Forms.TextBox
    Friend WithEvents txtBpoints3 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtBs2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBpoints2 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtBs1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBpoints1 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtBcat As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label

#Region "Variables"

    'Dialogs
    Dim ErrorDialog As New Dialog1
    ''' <summary>
    ''' This field has the same name as its type, which Visual Basic allows. Inside this class,
    ''' HTMLDialog in an expression refers to the field, not the class.
    ''' </summary>
    Dim HTMLDialog As New HTMLDialog

#End Region

    ''' <summary>
    ''' Runs once, when the form is first loaded and before it is shown.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only btn1 is switched on here; btn2 and btn3 keep whatever Enabled state they were given
        ' when the form was built.
        btn1.Enabled = True
    End Sub 'Form1_Load

    ''' <summary>
    ''' The Handles clause wires this method to the link label's LinkClicked event, so it runs on
    ''' each click.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Passing a URL string to Process.Start lets the shell open it in the default browser. No
        ' exception is caught here, so a failure to start the browser surfaces through the form's
        ' normal event handling.
        System.Diagnostics.Process.Start("http://quizgames.example/assets/html/JeopartyII.htm")
    End Sub
End Class
