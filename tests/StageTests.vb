Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>One test a stage of the study, each through a shown Form1 as the program runs it.</summary>
Public Class StageTests

    ''' <summary>
    ''' Stages are listed in the order the study runs them, and Shown keeps this order, so each
    ''' comparison against a one-name array also fails if a second group is left visible.
    ''' </summary>
    Private Shared ReadOnly StageGroups As String() = {"grpHCI", "grpHome", "grpDetails", "grpFreeForm", "grpCopy", "grpAudio", "grpThanks"}

    Private Shared Function Shown(f As Form1) As String()
        ' Only visibility is read, so a group that is visible but covered by another still counts
        ' as shown.
        Return StageGroups.Where(Function(g) Find(Of GroupBox)(f, g).Visible).ToArray()
    End Function

    <Fact>
    Public Sub StartOpensOnStage1()
        Using f = Open()
            Assert.Equal({"grpHCI"}, Shown(f))
            ' The caption is compared character for character, so even a change in its spacing
            ' fails this test.
            Assert.Equal("Preferences     -     Stage 1 of 7", Find(Of GroupBox)(f, "grpHCI").Text)
            Assert.NotEmpty(Find(Of TextBox)(f, "txtInstr1").Text)
            Assert.NotEmpty(Find(Of TextBox)(f, "txtInstr2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Stage1SwatchColoursTheLaterStages()
        Using f = Open()
            ' The swatch handler copies the button's own colours to the sample, so this expects
            ' Button8 to hold red text on a black back.
            Click(f, "Button8")
            Dim sample = Find(Of TextBox)(f, "txtSample")
            Assert.Equal(Color.Red, sample.ForeColor)
            Assert.Equal(Color.Black, sample.BackColor)

            ' btnNextHCI copies the sample's colours to the listed boxes and combos, then switches
            ' to the welcome group with the shared instruction boxes hidden.
            Click(f, "btnNextHCI")
            For Each name In {"txtEmail", "txtFFInput", "txtCopyInput", "txtAudioInput", "cmbAge", "cmbDyslexic"}
                Assert.Equal(Color.Red, Find(Of Control)(f, name).ForeColor)
                Assert.Equal(Color.Black, Find(Of Control)(f, name).BackColor)
            Next
            Assert.Equal({"grpHome"}, Shown(f))
            Assert.False(Find(Of TextBox)(f, "txtInstr1").Visible)
            Assert.False(Find(Of TextBox)(f, "txtInstr2").Visible)
            Assert.StartsWith("Thank you for agreeing", Find(Of TextBox)(f, "txtHome1").Text)
            Assert.StartsWith("may provide insights", Find(Of TextBox)(f, "txtHome2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Stage2ContinueShowsTheDetails()
        Using f = Open()
            ' No swatch is clicked, so whatever colours the sample already holds are applied; only
            ' the stage switch and the instruction boxes are checked.
            Click(f, "btnNextHCI")
            Click(f, "btnNextHome")
            Assert.Equal({"grpDetails"}, Shown(f))
            Assert.True(Find(Of TextBox)(f, "txtInstr1").Visible)
            Assert.True(Find(Of TextBox)(f, "txtInstr2").Visible)
            Assert.StartsWith("Please supply some basic information", Find(Of TextBox)(f, "txtInstr1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Stage3AsksForTheFirstMissingFieldInOrder()
        Using f = OpenAt(3)
            Dim captions As New List(Of String)
            Using CloseDialogs(f, captions)
                ' The email is asked for again when it holds a "/", which no file name can.
                For Each missing In {"txtEmail", "txtEmail", "cmbAge", "cmbGender", "cmbDyslexic"}
                    Click(f, "btnNextDetails")
                    ' Each blocked Continue must raise exactly one box captioned "Error", and the
                    ' list is cleared after every pass so counts never carry over.
                    Assert.Equal({"Error"}, captions)
                    ' Only the first missing field gets focus, so ActiveControl names the field
                    ' this pass expects.
                    Assert.Equal(missing, f.ActiveControl.Name)
                    Assert.Equal({"grpDetails"}, Shown(f))
                    captions.Clear()
                    Dim box = Find(Of Control)(f, missing)
                    box.Text = If(missing <> "txtEmail", Find(Of ComboBox)(f, missing).Items(0).ToString(), If(box.Text = "", "some/one@example.org", "someone@example.org"))
                Next
                Click(f, "btnNextDetails")
            End Using
            ' An empty list proves the last Continue raised no error box.
            Assert.Empty(captions)
            Assert.Equal({"grpFreeForm"}, Shown(f))
        End Using
    End Sub

    <Fact>
    Public Sub Stages4And5RecordTheirKeysAndGoOn()
        Using f = OpenAt(4)
            Press(f, "txtFFInput", Keys.A, Keys.B)
            ' Keys.A is 65 and Keys.B is 66; each key adds one D row and one U row, in press
            ' order.
            Assert.Equal({"65,D", "65,U", "66,D", "66,U"}, Recorded(f, "FreeFormTyping_Array"))

            Click(f, "btnNextFreeForm")
            Assert.Equal({"grpCopy"}, Shown(f))
            Assert.StartsWith("A peculiar shape", Find(Of TextBox)(f, "txtCopySrc1").Text)
            Assert.EndsWith("final departure.", Find(Of TextBox)(f, "txtCopySrc2").Text)
            Press(f, "txtCopyInput", Keys.C)
            Assert.Equal({"67,D", "67,U"}, Recorded(f, "CopyTyping_Array"))

            Click(f, "btnNextCopy")
            Assert.Equal({"grpAudio"}, Shown(f))
        End Using
    End Sub

    <Fact>
    Public Sub Stage6PlaysTheTenPhrasesInOrder()
        Using f = OpenAt(6)
            For n = 1 To 10
                Click(f, "btnPhrase" & n)
                Assert.Equal(n & " of 10", Find(Of TextBox)(f, "txtPlaying").Text)
                Assert.Equal("Repeat " & n, Find(Of Button)(f, "btnPhrase" & n).Text)
                ' The number is padded to three digits, so n = 7 expects the name to end in
                ' "\Audio007.wav".
                Assert.EndsWith("\Audio" & n.ToString("000") & ".wav", Field(Of String)(f, "strFileName"))
                Dim nextButton = Find(Of Button)(f, If(n < 10, "btnPhrase" & (n + 1), "btnNextAudio"))
                ' Each play reveals the next phrase button, and after phrase 10 it is btnNextAudio
                ' that must be visible and enabled.
                Assert.True(nextButton.Visible And nextButton.Enabled)
            Next
            Press(f, "txtAudioInput", Keys.D)
            ' btnNextCopy zeroed the counter, so the audio rows start at slot 0 with key 68.
            Assert.Equal({"68,D", "68,U"}, Recorded(f, "AudioTyping_Array"))
        End Using
    End Sub

    <Fact>
    Public Sub Stage7WritesTheResultsFileAndCloses()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim before = Environment.CurrentDirectory
        Directory.CreateDirectory(folder)
        ' The thanks text and the results file are both expected in this folder, so the asserts
        ' below need strPath to resolve to the current directory.
        Environment.CurrentDirectory = folder
        Try
            ' Each stage ends with 2501 presses of F, more than its 5001 slots hold: the file keeps
            ' the first 5001 events of each.
            Dim flood = Enumerable.Repeat(Keys.F, 2501).ToArray()
            ' Worked numbers: audio has D and E typed first, so 4 + 5002 = 5006 rows are offered
            ' and Take(5001) keeps those 4 rows plus the first 4997 F rows.
            Dim kept = Function(typed As String()) typed.Concat(Enumerable.Repeat({"70,D", "70,U"}, 2501).SelectMany(Function(r) r)).Take(5001)
            Using f = OpenAt(4)
                Press(f, "txtFFInput", Keys.A, Keys.B)
                Press(f, "txtFFInput", flood)
                Click(f, "btnNextFreeForm")
                Press(f, "txtCopyInput", Keys.C)
                Press(f, "txtCopyInput", flood)
                Click(f, "btnNextCopy")
                Press(f, "txtAudioInput", Keys.D, Keys.E)
                Press(f, "txtAudioInput", flood)
                For n = 1 To 10
                    ' Clicking the phrases comes after the typing and records no keys, so the
                    ' audio array holds only the typed events.
                    Click(f, "btnPhrase" & n)
                Next
                Click(f, "btnNextAudio")
                Assert.Equal({"grpThanks"}, Shown(f))
                Assert.Contains(folder & "\", Find(Of TextBox)(f, "txtThanks1").Text)
                Assert.Contains("someone@example.org.dat", Find(Of TextBox)(f, "txtThanks1").Text)

                Click(f, "btnDone")
                ' Closing a form that was shown without a modal dialog disposes it, which is what
                ' this checks.
                Assert.True(f.IsDisposed)
            End Using
            Dim lines = File.ReadAllLines(Path.Combine(folder, "someone@example.org.dat"))
            Assert.Equal({"This is the header for the file.", "-------------------"}, lines.Take(2))
            Assert.StartsWith("The date is: ", lines(2))
            ' The label spacing must match btnDone's Write calls exactly, since whole lines are
            ' compared.
            Assert.Equal({"Details ", "Email Address: someone@example.org", "Age      : 30", "Gender      : Female", "Dyslexic    : No",
                          "FreeForm Typing Results"}, lines.Skip(3).Take(6))
            Assert.StartsWith("Data Format = ", lines(9))
            ' The times are checked for form only; the key codes and directions in full.
            Dim rows = lines.Skip(10).Select(Function(l) Regex.Replace(l, "^(\d+),-?\d+,\d+,([DU])$", "$1,$2")).ToArray()
            Assert.Equal(kept({"65,D", "65,U", "66,D", "66,U"}).Concat({"Copy Typing Results"}).Concat(kept({"67,D", "67,U"})).
                         Concat({"Audio typing Results"}).Concat(kept({"68,D", "68,U", "69,D", "69,U"})), rows)
        Finally
            ' The old directory is restored first so the folder is no longer current when it is
            ' deleted.
            Environment.CurrentDirectory = before
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
