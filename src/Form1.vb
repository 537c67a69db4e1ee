' Declares the main window as a partial form class that holds its controls, application text and a
' few shared settings fields. The controls are declared WithEvents, so any method of this class
' can bind to their events with a Handles clause. The constructor calls InitializeComponent, and
' the controls must not be used before that call. Dispose releases the designer's component
' container and then hands off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because this field and the ones that follow are WithEvents, any handler bound with Handles
    ''' follows whatever object is in the field. Assigning a new control detaches the handlers from
    ''' the old one and attaches them to the new one.
    ''' </summary>
    Friend WithEvents OutBoxR1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ColorButton1 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxB1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxI1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxU1 As System.Windows.Forms.CheckBox
    Friend WithEvents DefaultButton1 As System.Windows.Forms.Button
    Friend WithEvents ClearButton1 As System.Windows.Forms.Button
    Friend WithEvents ColorButton0 As System.Windows.Forms.Button
    Friend WithEvents TSizeBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxS1 As System.Windows.Forms.CheckBox
    Friend WithEvents SymbolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowSymbolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SymbolsFollowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SymbolsNotFollowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBoxA1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxC1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxH1 As System.Windows.Forms.ListBox
    Friend WithEvents ListViewS1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListViewS2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Form5IBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1aLBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1aBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1aTBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1bLBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1bBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1bTBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1cLBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1cBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1cTBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1dLBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1dBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1dTBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1eLBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1eBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1eTBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ToolButton3 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ToolButton4 As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ToolButton5 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ToolButton6 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ToolButton7 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ToolButton8 As System.Windows.Forms.Button
    Friend WithEvents Label0 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update the controls
    ''' above directly without marshalling.
    ''' </summary>
    Friend WithEvents SearchTimer1 As System.Windows.Forms.Timer
    Friend WithEvents ShiftBox1 As System.Windows.Forms.TextBox
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShiftRightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShiftLeftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Form1fLBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1fBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1fTBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1gLBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1gBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form1gTBox1 As System.Windows.Forms.TextBox
    Friend WithEvents IndexGBox1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These initializers run when an instance is constructed, after the base Form constructor and
    ''' before the rest of New. The values are therefore already set when InitializeComponent runs.
    ''' </summary>
    Public CompanyFolder As String = "BelteZo"
    Public AppFolder As String = "AskKey Pro"
    Public AppTitle As String = "AskKey Pro"
    Public AppVersion As String = "2.0.0b"
    Public AppCopyright As String = "2011 © BelteZo"
    Public AppDescription As String = "AskKey Pro gives users easy and quick access to ASCII values, HTML notations, Windows key codes and Unicode symbols.  Users have access to more than 1,000 Unicode symbols, which can be exported as graphics.  Or use Unicode symbols as styled text."
    ''' <summary>
    ''' This field, settingsxml2, myLength and FontX have no initializer, so each holds Nothing
    ''' until it is assigned. Any code that reads them must allow for that.
    ''' </summary>
    Public settingsxml0 As String
    Public settingsxml2 As String
    Public myLength As String
    ''' <summary>
    ''' This flag starts False for each new form instance and is not shared between instances.
    ''' </summary>
    Public ToolOn As Boolean = False
    Public FontX As String
    Private myFName0 As String
    Private img0 As Image

    ''' <summary>
    ''' InitializeComponent must stay the first statement, because the WithEvents fields are Nothing
    ''' until it has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the component
        ' container throws.
        Try
            ' disposing is False when the call comes from finalization, and other managed objects
            ' must not be touched then, so the container is released only on an explicit Dispose.
            ' The container may also be Nothing if no component was ever registered, which the
            ' IsNot check covers.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call releases the window handle and the child controls, so it has to run on
            ' both paths, whatever the value of disposing.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
