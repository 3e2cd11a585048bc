' Declares a Windows Forms window together with its child controls and the fields it keeps between
' events. The constructor builds the form and its controls. Dispose releases the component
' container when the form is closed. The fields after the designer region hold decimal counters
' and factors, file name and path strings, and three fixed-size Keystroke arrays with a shared
' Int16 counter. Nothing in this part of the class reads or writes those fields, so how they
' connect depends on the event handlers elsewhere in the class.
Option Strict Off
Option Explicit On


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        ' The base Form constructor runs first, so the underlying form exists before
        ' InitializeComponent builds the controls.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only for an explicit Dispose call, not for finalization.
        ' Managed components are released only in that case.
        If disposing Then
            ' The components container can be Nothing when no designer component needed one, so it
            ' is checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base class is disposed on every path, whatever the value of disposing, so the
        ' window's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new control to one of
    ''' these fields moves its handlers to the new instance.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtSample As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents btnPhrase1 As System.Windows.Forms.Button
    Friend WithEvents btnPhrase2 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents btnPhrase3 As System.Windows.Forms.Button
    Friend WithEvents btnPhrase4 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents btnPhrase5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents btnPhrase6 As System.Windows.Forms.Button
    Friend WithEvents btnPhrase7 As System.Windows.Forms.Button
    Friend WithEvents btnPhrase8 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtInstr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtInstr2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtThanks1 As System.Windows.Forms.TextBox
    Friend WithEvents txtThanks2 As System.Windows.Forms.TextBox
    Friend WithEvents btnNextHCI As System.Windows.Forms.Button
    Friend WithEvents grpHCI As System.Windows.Forms.GroupBox
    Friend WithEvents txtHome1 As System.Windows.Forms.TextBox
    Friend WithEvents txtHome2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlaying As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbDyslexic As System.Windows.Forms.ComboBox
    Friend WithEvents txtCopySrc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCopySrc2 As System.Windows.Forms.TextBox
    Friend WithEvents btnPhrase9 As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents btnPhrase10 As System.Windows.Forms.Button
    Friend WithEvents grpThanks As System.Windows.Forms.GroupBox
    Friend WithEvents btnNextDetails As System.Windows.Forms.Button
    Friend WithEvents txtSep2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSep1 As System.Windows.Forms.TextBox
    Friend WithEvents btnNextCopy As System.Windows.Forms.Button
    Friend WithEvents txtSep3 As System.Windows.Forms.TextBox
    Friend WithEvents btnNextAudio As System.Windows.Forms.Button
    Friend WithEvents txtSep4 As System.Windows.Forms.TextBox
    Friend WithEvents btnNextHome As System.Windows.Forms.Button
    Friend WithEvents btnNextFreeForm As System.Windows.Forms.Button
    Friend WithEvents lblDetails As System.Windows.Forms.Label
    Friend WithEvents cmbGender As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents grpHome As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAge As System.Windows.Forms.ComboBox
    Friend WithEvents grpCopy As System.Windows.Forms.GroupBox
    Friend WithEvents grpAudio As System.Windows.Forms.GroupBox
    Friend WithEvents txtCopyInput As System.Windows.Forms.TextBox
    Friend WithEvents grpDetails As System.Windows.Forms.GroupBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFFInput As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grpFreeForm As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtAudioInput As System.Windows.Forms.TextBox

    Private CompTime As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' With Option Strict Off, this untyped constant takes the type Integer from its hexadecimal
    ''' literal.
    ''' </summary>
    Const SND_FLAG = &H3

    Dim Ctr1 As Decimal        ' number of seconds needed to calculate dyslexic characters per second
    Dim Ctr2 As Decimal
    Dim Freq As Decimal        ' dyslexic character per second
    Dim rounding_factor As Integer = 1
    Dim intAudio As Integer = 0
    Dim strAudio As String
    Dim strFileName As String
    ''' <summary>
    ''' Int16 reaches 32767, so it can index each keystroke array below, whose highest index is
    ''' 5000. Incrementing it past 32767 raises an overflow error.
    ''' </summary>
    Dim arrayCtr As Int16 = 0
    Dim opFileName As String
    Dim missing As String
    Dim strPath As String
    Dim strcolour As String
    Dim HeightFactor As Decimal
    Dim WidthFactor As Decimal
    ''' <summary>
    ''' The Decimal constructor converts the Double 0.9 to the Decimal value 0.9.
    ''' </summary>
    Dim perCent As New Decimal(0.9)
    ''' <summary>
    ''' A bound of 5000 in Visual Basic gives indices 0 through 5000, which is 5001 slots. Going
    ''' past index 5000 throws IndexOutOfRangeException.
    ''' </summary>
    Dim CopyTyping_Array(5000) As Keystroke
    ''' <summary>
    ''' This array is separate from the one above, so both sets of keystrokes can be held at the
    ''' same time.
    ''' </summary>
    Dim AudioTyping_Array(5000) As Keystroke
    ''' <summary>
    ''' This array has the same 0 to 5000 bounds as the other two, so one counter value is a valid
    ''' index into any of them.
    ''' </summary>
    Dim FreeFormTyping_Array(5000) As Keystroke

End Class
