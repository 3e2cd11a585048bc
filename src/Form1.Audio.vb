' Drives the audio-feedback step of Form1 and hands off to copy typing. Phrase buttons form a
' chain: each click stores its phrase number in the shared intAudio field, calls PlayIt, relabels
' itself as a repeat button, and reveals the next button. Buttons 3 to 10 and btnNextAudio are
' made visible only here, by the click before them, so phrases are reached in order. SoundClass
' wraps the winmm PlaySound call, and the free-form Next handler swaps the visible group to the
' copy-typing panel.
Option Explicit On
Option Strict On
Imports System.Media
Imports System.Runtime.InteropServices


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flag constants are meant to be combined with Or and passed as PlaySound's flags argument.
    ''' </summary>
    Public Class SoundClass

        Public Const SND_SYNC As Integer = &H0
        Public Const SND_ASYNC As Integer = &H1
        Public Const SND_FILENAME As Integer = &H20000
        Public Const SND_RESOURCE As Integer = &H40004


        ''' <summary>
        ''' Declare Auto lets the runtime choose ANSI or Unicode string marshalling for the name
        ''' argument.
        ''' </summary>
        Public Declare Auto Function PlaySound Lib "winmm.dll" Alias "PlaySound" (ByVal name As String, ByVal hmod As Integer, ByVal flags As Integer) As Integer


        Public Sub PlaySoundFile(ByVal filename As String)
            ' SND_ASYNC Or SND_FILENAME gives &H20001, so the call returns at once while playback
            ' continues, and filename is read as a file path; hmod is 0 because no module is
            ' needed for a file and the return value is ignored.
            PlaySound(filename, 0, SND_ASYNC Or SND_FILENAME)
        End Sub
        ' Use SND_SYNC instead of SND_ASYNC if you need program to wait
        ' for sound to complete

    End Class


    ''' <summary>
    ''' Lays out a keystroke record as code, time, tick and direction, with a separator Char between
    ''' each data field.
    ''' </summary>
    Public Structure Keystroke
        Dim KeyCode As String
        Dim Separator1 As Char
        Dim KeyTime As Int32
        Dim separator2 As Char
        Dim KeyTick As Int64
        Dim separator3 As Char
        Dim Direction As Char
    End Structure

    '**********************************************Audio*Feedback*********************************************

    Private Sub btnPhrase2_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnPhrase2.Click

        ' intAudio is set before PlayIt runs, so the phrase number is in place when it is called.
        intAudio = 2
        PlayIt()
        ' After the first play the caption becomes Repeat; a later click replays the same phrase
        ' and only re-reveals a button that is already shown.
        btnPhrase2.Text = "Repeat 2"
        ToolTip1.SetToolTip(btnPhrase2, "Repeat Phrase 2")
        btnPhrase3.Enabled = True
        btnPhrase3.Visible = True

    End Sub

    Private Sub btnPhrase3_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnPhrase3.Click

        intAudio = 3
        PlayIt()
        btnPhrase3.Text = "Repeat 3"
        ToolTip1.SetToolTip(btnPhrase3, "Repeat Phrase 3")
        ' Phrase 4 becomes clickable only after phrase 3 has been played.
        btnPhrase4.Enabled = True
        btnPhrase4.Visible = True

    End Sub

    Private Sub btnPhrase4_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnPhrase4.Click

        intAudio = 4
        PlayIt()
        btnPhrase4.Text = "Repeat 4"
        ToolTip1.SetToolTip(btnPhrase4, "Repeat Phrase 4")
        btnPhrase5.Enabled = True
        btnPhrase5.Visible = True
    End Sub

    Private Sub btnPhrase5_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnPhrase5.Click

        intAudio = 5
        PlayIt()
        btnPhrase5.Text = "Repeat 5"
        ToolTip1.SetToolTip(btnPhrase5, "Repeat Phrase 5")
        ' Phrase 6 stays hidden until phrase 5 has been played.
        btnPhrase6.Enabled = True
        btnPhrase6.Visible = True

    End Sub

    Private Sub btnPhrase6_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnPhrase6.Click

        intAudio = 6
        PlayIt()
        btnPhrase6.Text = "Repeat 6"
        ToolTip1.SetToolTip(btnPhrase6, "Repeat Phrase 6")
        btnPhrase7.Enabled = True
        btnPhrase7.Visible = True

    End Sub

    Private Sub btnPhrase7_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnPhrase7.Click

        intAudio = 7
        PlayIt()
        btnPhrase7.Text = "Repeat 7"
        ToolTip1.SetToolTip(btnPhrase7, "Repeat Phrase 7")
        ' Phrase 8 is revealed only after phrase 7 has been played.
        btnPhrase8.Enabled = True
        btnPhrase8.Visible = True

    End Sub

    Private Sub btnPhrase8_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnPhrase8.Click

        intAudio = 8
        PlayIt()
        btnPhrase8.Text = "Repeat 8"
        ToolTip1.SetToolTip(btnPhrase8, "Repeat Phrase 8")
        btnPhrase9.Enabled = True
        btnPhrase9.Visible = True

    End Sub

    Private Sub btnPhrase9_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnPhrase9.Click

        intAudio = 9
        PlayIt()
        btnPhrase9.Text = "Repeat 9"
        ToolTip1.SetToolTip(btnPhrase9, "Repeat Phrase 9")
        btnPhrase10.Enabled = True
        btnPhrase10.Visible = True
    End Sub

    ''' <summary>
    ''' As the last phrase, this click reveals btnNextAudio rather than another phrase button.
    ''' </summary>
    Private Sub btnPhrase10_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnPhrase10.Click

        intAudio = 10
        PlayIt()
        btnPhrase10.Text = "Repeat 10"
        ToolTip1.SetToolTip(btnPhrase10, "Repeat Phrase 10")
        btnNextAudio.Enabled = True
        btnNextAudio.Visible = True
    End Sub


    Private Sub btnNextFreeForm_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnNextFreeForm.Click

        ' The counter restarts at 0 so the copy-typing stage begins from the first array slot.
        arrayCtr = 0

        ' Exactly one group, grpCopy, is left visible, which switches the screen to copy typing.
        grpDetails.Visible = False
        grpFreeForm.Visible = False
        grpCopy.Visible = True
        grpAudio.Visible = False
        grpHome.Visible = False
        grpThanks.Visible = False


        txtInstr1.Text = "Copy Typing Instructions :  Please type in the lower box, the passage which is presented in the upper boxes."
        txtInstr2.Text = " Do not worry if you make mistakes. These are valuable data for the research.When you have finished, please click on the Next button."
        ' The passage is split over two boxes; the second part starts with a space, so the two
        ' read as one continuous text.
        txtCopySrc1.Text = "A peculiar shape was approaching from the southern valley. Gradually they distinguished a recently designed aeroplane circling above. The machine touched down with precision in the rough mountainous region, without even scraping its surface. The children surrounded the pilot, who explained that his altimeter and temperature gauge were damaged and he was"
        txtCopySrc2.Text = " anxious about increasing altitude in these freezing conditions. From the Alpine school he telephoned his base, requesting spare instruments to be delivered and fitted immediately. The children viewed his repairs with enthusiasm especially when they were taken in groups for an unforgettable flight before the pilot’s final departure."
        ' Focus moves to the input box so typing goes there immediately.
        txtCopyInput.Focus()

    End Sub

    ''' <summary>
    ''' The body is empty, so text changes in txtAudioInput cause no action here.
    ''' </summary>
    Private Sub txtAudioInput_TextChanged(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles txtAudioInput.TextChanged

    End Sub
End Class
