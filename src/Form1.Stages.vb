' Runs a typing study as a series of panels: a colour choice, a welcome, participant details,
' free-form, copy and audio typing exercises, then a thank-you page and a results file. Each
' step's Continue handler moves on by setting the Visible flag of each group box, so that the next
' panel shows. Each handler also rewrites the shared instruction boxes txtInstr1 and txtInstr2.
' The key handlers of the three input boxes record each press and release into that exercise's own
' array, at the one shared index arrayCtr, so the index is set back to zero between exercises.
' btnDone then writes the details and the filled part of each array to a file named from the email
' address.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub grpHome_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpHome.Enter

    End Sub

    ''' <summary>
    ''' Moves from the welcome to the details form and shows the shared instruction boxes again,
    ''' which btnNextHCI had hidden.
    ''' </summary>
    Private Sub btnNextHome_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNextHome.Click
        ' The welcome panel hands over to the details panel here; the other group boxes are hidden
        ' so that only the form for the participant's own details remains on screen.
        grpHCI.Visible = False
        grpDetails.Visible = True
        grpCopy.Visible = False
        grpAudio.Visible = False
        grpHome.Visible = False
        grpThanks.Visible = False

        txtInstr1.Visible = True
        txtInstr2.Visible = True
        txtSep1.Visible = True

        ' The tooltip is attached when the button is clicked, so it appears only on later hovers
        ' over this button.
        ToolTip1.SetToolTip(btnNextHome, "Click to proceed to next exercise")

        txtInstr1.Text = "Please supply some basic information about yourself. Your email address is used for the name of the output results file and lets me to tell you about the results of this research."
        txtInstr2.Text = "The other information allows me to group results for the purposes of data analysis. When finished, please click on the Continue button."
        ' Focus goes to the email box because email is the first field that btnNextDetails checks.
        txtEmail.Focus()

    End Sub

    Private Sub btnNextDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNextDetails.Click

        ' Resets the shared index so that the free-form key handlers start filling
        ' FreeFormTyping_Array at slot 0. The reset runs even when validation fails below, and
        ' typing in the detail fields records nothing.
        arrayCtr = 0
        missing = ""
        ' Only the first missing field is reported and focused, in the order email, age, gender,
        ' dyslexic. A combo still showing the placeholder text "Select" counts as missing, as does
        ' an email holding a character that a file name cannot, since it names the results file.
        If txtEmail.Text = "" OrElse txtEmail.Text.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 Then
            missing = "Email Address"
            txtEmail.Focus()
        ElseIf cmbAge.Text = "Select" Then
            missing = "Age"
            cmbAge.Focus()
        ElseIf cmbGender.Text = "Select" Then
            missing = "Gender"
            cmbGender.Focus()
        ElseIf cmbDyslexic.Text = "Select" Then
            missing = "Dyslexic"
            cmbDyslexic.Focus()
        End If

        ' A non-empty name means a check failed, so the panel stays where it is. For example, an
        ' unchanged age combo gives "Please supply the Age details which are missing".
        If missing <> "" Then
            MessageBox.Show("Please supply the " + missing & " details which are missing", "Error", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Clears the name so that the next click starts its checks with no carried-over value.
            missing = ""
        Else
            ' Only after every check has passed does the form move to the free-form panel.
            ' grpFreeForm is the only group made visible.
            grpDetails.Visible = False
            grpFreeForm.Visible = True
            grpCopy.Visible = False
            grpAudio.Visible = False
            grpHome.Visible = False
            grpThanks.Visible = False
            'this is the name of the file we will write the results to later.
            opFileName = txtEmail.Text & ".dat"

            ' Rewrites the shared instruction boxes for the free-form exercise. The first line is
            ' a heading, followed by a line break.
            txtInstr1.Text = "FreeForm Typing Instructions : " & Environment.NewLine & " Please type enough text to fill the box below. More text allows me" & _
                              " to create a more accurate profile of your typing characteristics."
            txtInstr2.Text = " You could describe a recent episode of your favourite TV show, your latest holiday or your favourite hobby. Click the Continue button when you have finished."
            txtFFInput.Focus()
        End If

    End Sub

    Private Sub btnNextCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNextCopy.Click
        ' Sets the shared index back to zero so that audio keystrokes fill AudioTyping_Array from
        ' its first slot and do not continue from where the copy exercise stopped.
        arrayCtr = 0
        grpDetails.Visible = False
        grpCopy.Visible = False
        grpAudio.Visible = True
        grpHome.Visible = False
        grpThanks.Visible = False

        ' As on the other Continue buttons, the tooltip is set at click time.
        ToolTip1.SetToolTip(btnNextCopy, "Click to proceed to next exercise")

        ' The instructions tell the participant to use the phrase buttons, whose Play and Repeat
        ' behaviour comes from the btnPhrase handlers.
        txtInstr1.Text = "Audio Typing Instructions : " & Environment.NewLine & " You will listen to TEN short phrases. After listening to a phrase," & _
                              " type what you hear." & Environment.NewLine & " To hear a phrase again, press the Repeat button for that phrase."
        txtInstr2.Text = " When you have typed a phrase, press the Play button for the next phrase." & Environment.NewLine & _
                         " When you have typed all eight phrases, click the Continue button."

        txtAudioInput.Focus()

    End Sub

    Private Sub btnNextAudio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNextAudio.Click
        ' Zeroes the index after the audio exercise, although no more keystrokes are recorded
        ' after this point.
        arrayCtr = 0
        grpFreeForm.Visible = False
        grpDetails.Visible = False
        grpCopy.Visible = False
        grpAudio.Visible = False
        grpHome.Visible = False
        ' The thanks panel reuses none of the shared instruction boxes, so those boxes are hidden
        ' and the panel's own text boxes are shown.
        grpThanks.Visible = True

        txtInstr1.Visible = False
        txtInstr2.Visible = False
        txtSep1.Visible = False

        txtThanks1.Visible = True
        txtThanks2.Visible = True
        txtSep3.Visible = True
        ToolTip1.SetToolTip(btnNextAudio, "Click to proceed to next exercise")

        ' Shows the folder and the file name on separate lines. The file itself is written only
        ' when btnDone is clicked, to the same strPath and opFileName.
        txtThanks1.Text = " Thank you for taking part in this research. The following file has been created on your hard disk - " & _
                                        Environment.NewLine & Environment.NewLine & strPath & "\" & Environment.NewLine & " " & opFileName & "."
        txtThanks2.Text = "Please email this file to me at" & Environment.NewLine & Environment.NewLine & " researcher@university.example" & Environment.NewLine & Environment.NewLine & _
                           " I will arrange to email you the results of my research," & " as soon as they become available."
    End Sub

    Private Sub btnDone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDone.Click
        ' One writer holds the header, the details and all three result sections in a single pass.
        Dim sw As StreamWriter
        ToolTip1.SetToolTip(btnDone, "Click to finish and close program")

        'create a StreamWriter object to capture results of the three typing experiments and write them to file
        sw = New StreamWriter(strPath & "\" & opFileName)

        'write experimental header info
        sw.Write("This is the ")
        ' The header lines are plain labels. A reader can locate each section by its heading line
        ' and not by a fixed line number.
        sw.WriteLine("header for the file.")
        sw.WriteLine("-------------------")
        sw.Write("The date is: ")
        ' The timestamp is written using the culture settings of the machine, so its layout
        ' depends on where the program runs.
        sw.WriteLine(Date.Now)

        ' The detail values are copied from the controls as they stand at this moment, after
        ' btnNextDetails has already checked that none was missing.
        sw.WriteLine("Details ")
        sw.Write("Email Address: ")
        sw.WriteLine(txtEmail.Text)
        sw.Write("Age      : ")
        sw.WriteLine(cmbAge.Text)
        sw.Write("Gender      : ")
        sw.WriteLine(cmbGender.Text)
        sw.Write("Dyslexic    : ")
        sw.WriteLine(cmbDyslexic.Text)

        'loop to write free form value 
        sw.WriteLine("FreeForm Typing Results")
        ' Every result row below has four comma-separated fields in this order: key code,
        ' Environment.TickCount in milliseconds, DateTime ticks in 100-nanosecond units, and D for
        ' a press or U for a release.
        sw.WriteLine("Data Format = Key Pressed or Released, Time of event(TickCount), Time of Event(Ticks),  Direction of key event")
        ' Reused here as the loop index over each array in turn, so it is reset before each
        ' section.
        arrayCtr = 0
        ' The loop stops at the first slot whose key code is zero or after the array's last slot,
        ' whichever comes first, so only the unbroken run of events from slot 0 is written.
        Do While arrayCtr <= UBound(FreeFormTyping_Array) AndAlso FreeFormTyping_Array(arrayCtr).KeyCode <> 0
            sw.WriteLine(FreeFormTyping_Array(arrayCtr).KeyCode & "," & FreeFormTyping_Array(arrayCtr).KeyTime & "," & _
                         FreeFormTyping_Array(arrayCtr).KeyTick & "," & _
                         FreeFormTyping_Array(arrayCtr).Direction)

            arrayCtr = arrayCtr + 1
        Loop

        'loop to write copy value 
        sw.WriteLine("Copy Typing Results")

        ' The copy section follows the same stop rule as the free-form loop. AndAlso checks the
        ' bound first, so a full array never gets indexed past its last slot.
        arrayCtr = 0
        ' If the copy exercise recorded no keystrokes, slot 0 holds a zero key code and the
        ' section contains only its heading.
        Do While arrayCtr <= UBound(CopyTyping_Array) AndAlso CopyTyping_Array(arrayCtr).KeyCode <> 0
            sw.WriteLine(CopyTyping_Array(arrayCtr).KeyCode & "," & CopyTyping_Array(arrayCtr).KeyTime & "," & _
                         CopyTyping_Array(arrayCtr).KeyTick & "," & CopyTyping_Array(arrayCtr).Direction)

            arrayCtr = arrayCtr + 1

        Loop

        'loop to write audio value 
        sw.WriteLine("Audio typing Results")

        ' The audio section is the last in the file, written with the same four fields and the
        ' same stop rule.
        arrayCtr = 0
        Do While arrayCtr <= UBound(AudioTyping_Array) AndAlso AudioTyping_Array(arrayCtr).KeyCode <> 0
            sw.WriteLine(AudioTyping_Array(arrayCtr).KeyCode & "," & AudioTyping_Array(arrayCtr).KeyTime & "," & _
                         AudioTyping_Array(arrayCtr).KeyTick & "," & _
                         AudioTyping_Array(arrayCtr).Direction)

            arrayCtr = arrayCtr + 1

        Loop

        ' Closing the writer flushes the buffered text to the file. This must happen before the
        ' form closes, or the final rows may never reach the disk.
        sw.Close()
        ' Closing the form ends the session; every step before this depends on the controls still
        ' holding their values.
        Me.Close()
    End Sub

    ' Event Handler for the FreeForm typing Key Down Event
    ' collect the keystroke information in the FreeFormTyping_Array
    Private Sub txtFFInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFFInput.KeyDown
        ' Drops the event when every slot is used. For example, with an upper bound of 3, a press
        ' and release of two keys fill slots 0 to 3, and a fifth event is ignored.
        If arrayCtr > UBound(FreeFormTyping_Array) Then Exit Sub
        FreeFormTyping_Array(arrayCtr).KeyCode = e.KeyCode
        ' TickCount counts milliseconds since the system started. It is an Int32, so it wraps to a
        ' negative value after about 24.9 days of uptime.
        FreeFormTyping_Array(arrayCtr).KeyTime = Environment.TickCount
        ' Ticks counts 100-nanosecond intervals of local time. Subtracting two values divided by
        ' 10,000 gives the gap in milliseconds, for example 1,250,000 ticks is 125 ms.
        FreeFormTyping_Array(arrayCtr).KeyTick = Date.Now.Ticks
        FreeFormTyping_Array(arrayCtr).Direction = "D"

        ' Each press and each release takes one slot, and events after the last slot are not
        ' kept. A held key that auto-repeats adds a further D row per repeat before its single U row.
        arrayCtr = arrayCtr + 1

    End Sub

    ' Event Handler for the FreeForm typing Key Up event 
    ' collect the keystroke information into the FreeFormTyping_Array
    Private Sub txtFFInput_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFFInput.KeyUp
        ' A release uses the same bound check and slot layout as a press. Together they form one
        ' list in time order, told apart only by the direction letter.
        If arrayCtr > UBound(FreeFormTyping_Array) Then Exit Sub

        ' The key code on a release row names the key let go, which lets a press be matched to its
        ' release when keys overlap.
        FreeFormTyping_Array(arrayCtr).KeyCode = e.KeyCode
        FreeFormTyping_Array(arrayCtr).KeyTime = Environment.TickCount
        FreeFormTyping_Array(arrayCtr).KeyTick = Date.Now.Ticks
        FreeFormTyping_Array(arrayCtr).Direction = "U"

        arrayCtr = arrayCtr + 1

    End Sub

    ' Event Handler for the Copy typing Key Down Event
    ' collect the keystroke information in the CopyTyping_Array
    Private Sub txtCopyInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCopyInput.KeyDown
        ' The copy exercise records into its own array with the same shared index, which
        ' btnNextFreeForm's step must leave at zero for the first copy keystroke to land in slot
        ' 0.
        If arrayCtr > UBound(CopyTyping_Array) Then Exit Sub

        CopyTyping_Array(arrayCtr).KeyCode = e.KeyCode
        CopyTyping_Array(arrayCtr).KeyTime = Environment.TickCount
        CopyTyping_Array(arrayCtr).KeyTick = Date.Now.Ticks
        CopyTyping_Array(arrayCtr).Direction = "D"

        arrayCtr = arrayCtr + 1

    End Sub

    ' Event Handler for the Copy typing Key Up event 
    ' collect the keystroke information into the CopyTyping_Array
    Private Sub txtCopyInput_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCopyInput.KeyUp
        ' A copy release mirrors the copy press, marked with U.
        If arrayCtr > UBound(CopyTyping_Array) Then Exit Sub

        CopyTyping_Array(arrayCtr).KeyCode = e.KeyCode
        CopyTyping_Array(arrayCtr).KeyTime = Environment.TickCount
        CopyTyping_Array(arrayCtr).KeyTick = Date.Now.Ticks
        CopyTyping_Array(arrayCtr).Direction = "U"

        arrayCtr = arrayCtr + 1

    End Sub

    ' Event Handler for the Audio typing Key Down Event
    ' collect the keystroke information in the AudioTyping_Array 
    Private Sub txtAudioInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAudioInput.KeyDown
        ' Audio keystrokes fill AudioTyping_Array from the index that btnNextCopy reset to zero.
        If arrayCtr > UBound(AudioTyping_Array) Then Exit Sub

        AudioTyping_Array(arrayCtr).KeyCode = e.KeyCode
        AudioTyping_Array(arrayCtr).KeyTime = Environment.TickCount
        AudioTyping_Array(arrayCtr).KeyTick = Date.Now.Ticks
        AudioTyping_Array(arrayCtr).Direction = "D"

        arrayCtr = arrayCtr + 1

    End Sub

    ' Event Handler for the Audio typing Key Up event 
    ' collect the keystroke information into the AudioTyping_Array
    Private Sub txtAudioInput_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAudioInput.KeyUp
        ' An audio release is stored the same way, in the next free slot after the last event.
        If arrayCtr > UBound(AudioTyping_Array) Then Exit Sub

        AudioTyping_Array(arrayCtr).KeyCode = e.KeyCode
        AudioTyping_Array(arrayCtr).KeyTime = Environment.TickCount
        AudioTyping_Array(arrayCtr).KeyTick = Date.Now.Ticks
        AudioTyping_Array(arrayCtr).Direction = "U"

        arrayCtr = arrayCtr + 1

    End Sub

    ''' <summary>
    ''' Each numbered button is a colour swatch. Clicking one copies its own text and back colours
    ''' to the sample box, and btnNextHCI later applies the sample's colours everywhere.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        txtSample.ForeColor = Button1.ForeColor
        txtSample.BackColor = Button1.BackColor
    End Sub

    ''' <summary>
    ''' Each hover pair switches the form's cursor to a hand on entry and restores the default on
    ''' leaving, so the buttons read as clickable.
    ''' </summary>
    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub Button8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub Button8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub Button9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub Button10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub Button10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.MouseLeave
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The same hover cursor applies to the step buttons, from the colour step through to btnDone.
    ''' </summary>
    Private Sub btnNextHCI_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextHCI.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub btnNextHCI_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextHCI.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub btnNextHome_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextHome.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub btnNextHome_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextHome.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub btnNextDetails_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextDetails.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub btnNextDetails_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextDetails.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub btnNextFreeForm_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextFreeForm.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub btnNextFreeForm_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextFreeForm.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub btnNextCopy_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextCopy.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub btnNextCopy_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextCopy.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub btnNextAudio_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextAudio.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub btnNextAudio_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextAudio.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub btnDone_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub btnDone_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.MouseLeave
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Works like Button1: the sample box previews the swatch, and nothing else changes until
    ''' btnNextHCI is clicked.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        txtSample.ForeColor = Button2.ForeColor
        txtSample.BackColor = Button2.BackColor
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        txtSample.ForeColor = Button3.ForeColor
        txtSample.BackColor = Button3.BackColor
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        txtSample.ForeColor = Button4.ForeColor
        txtSample.BackColor = Button4.BackColor
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        txtSample.ForeColor = Button5.ForeColor
        txtSample.BackColor = Button5.BackColor
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        txtSample.ForeColor = Button6.ForeColor
        txtSample.BackColor = Button6.BackColor
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        txtSample.ForeColor = Button7.ForeColor
        txtSample.BackColor = Button7.BackColor
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        txtSample.ForeColor = Button8.ForeColor
        txtSample.BackColor = Button8.BackColor
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        txtSample.ForeColor = Button9.ForeColor
        txtSample.BackColor = Button9.BackColor
    End Sub

    ''' <summary>
    ''' The last swatch chosen before btnNextHCI is clicked decides the colours used for the rest of
    ''' the session.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        txtSample.ForeColor = Button10.ForeColor
        txtSample.BackColor = Button10.BackColor
    End Sub

    ''' <summary>
    ''' Copies the colours chosen on the sample to every text box and combo used
    ''' in the later steps, so the choice must be made before this click. Separator boxes take only
    ''' the back colour.
    ''' </summary>
    Private Sub btnNextHCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextHCI.Click
        ' The sample's colours are read once, at this moment, so any later swatch clicks do not
        ' reach these controls.
        txtInstr1.BackColor = txtSample.BackColor
        txtInstr2.BackColor = txtSample.BackColor
        txtSep1.BackColor = txtSample.BackColor
        txtCopySrc1.BackColor = txtSample.BackColor
        txtCopySrc2.BackColor = txtSample.BackColor
        txtCopyInput.BackColor = txtSample.BackColor
        txtFFInput.BackColor = txtSample.BackColor
        txtAudioInput.BackColor = txtSample.BackColor
        txtThanks1.BackColor = txtSample.BackColor
        txtThanks2.BackColor = txtSample.BackColor
        txtEmail.BackColor = txtSample.BackColor
        txtHome1.BackColor = txtSample.BackColor
        txtHome2.BackColor = txtSample.BackColor
        cmbGender.BackColor = txtSample.BackColor
        cmbAge.BackColor = txtSample.BackColor
        cmbDyslexic.BackColor = txtSample.BackColor
        txtSep1.BackColor = txtSample.BackColor
        txtSep2.BackColor = txtSample.BackColor
        txtSep3.BackColor = txtSample.BackColor
        txtSep4.BackColor = txtSample.BackColor

        ' The fore colour is copied to the text-bearing controls so that the chosen contrast
        ' applies wherever the participant reads or types.
        txtInstr1.ForeColor = txtSample.ForeColor
        txtInstr2.ForeColor = txtSample.ForeColor
        txtCopySrc1.ForeColor = txtSample.ForeColor
        txtCopySrc2.ForeColor = txtSample.ForeColor
        txtCopyInput.ForeColor = txtSample.ForeColor
        txtFFInput.ForeColor = txtSample.ForeColor
        txtAudioInput.ForeColor = txtSample.ForeColor
        txtThanks1.ForeColor = txtSample.ForeColor
        txtThanks2.ForeColor = txtSample.ForeColor
        txtEmail.ForeColor = txtSample.ForeColor
        txtHome1.ForeColor = txtSample.ForeColor
        txtHome2.ForeColor = txtSample.ForeColor
        cmbGender.ForeColor = txtSample.ForeColor
        cmbAge.ForeColor = txtSample.ForeColor
        cmbDyslexic.ForeColor = txtSample.ForeColor

        ' After the colour step, the welcome panel is the only group box this handler shows.
        grpHCI.Visible = False
        grpDetails.Visible = False
        grpCopy.Visible = False
        grpAudio.Visible = False
        grpHome.Visible = True
        grpThanks.Visible = False

        ' The welcome panel uses its own boxes txtHome1 and txtHome2, so the shared instruction
        ' boxes stay hidden until btnNextHome shows them again.
        txtInstr1.Visible = False
        txtInstr2.Visible = False
        txtSep1.Visible = False

        ' The welcome message is split across two boxes, and its sentence continues from the end
        ' of txtHome1 into the start of txtHome2.
        txtHome1.Text = "Thank you for agreeing to take part in my research project. As well as helping me to gain my MSc, I hope this research will  contribute to the understanding of the processes underlying  developmental dyslexia. This is not a typing or computer proficiency " & _
                        " test, but the way in which you use the keyboard"
        txtHome2.Text = "may provide insights  into the way you process language so please do not worry if you make  mistakes, these are also valuable. " & _
                        " This program will ask you to type some phrases that will be read to you, " & _
                        " so please make sure your speakers or headphones are turned on before you start."

    End Sub

    Private Sub btnPhrase1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPhrase1.Click

        ' The phrase number is stored in intAudio before PlayIt is called.
        intAudio = 1
        Call PlayIt()
        ' The caption and tooltip change to Repeat, so later clicks on this button run the same
        ' steps again with phrase number 1.
        btnPhrase1.Text = "Repeat 1"
        ToolTip1.SetToolTip(btnPhrase1, "Repeat Phrase 1")
        ' Phrase 2's button is enabled and shown only once this handler has run.
        btnPhrase2.Enabled = True
        btnPhrase2.Visible = True
    End Sub

End Class
