Imports System.Reflection

''' <summary>
''' Drives a shown Form1 as a participant would: controls are found by name, buttons are
''' clicked, and key presses are raised on the text boxes so that the form's own handlers run.
''' </summary>
Friend Module Study

    Function Open() As Form1
        Dim f As New Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Function Find(Of T As Control)(f As Form1, name As String) As T
        Return CType(f.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>A click takes the focus, as the mouse would, then clicks.</summary>
    Sub Click(f As Form1, name As String)
        Dim b = Find(Of Button)(f, name)
        b.Focus()
        b.PerformClick()
    End Sub

    ''' <summary>Presses and releases each key in the named text box.</summary>
    Sub Press(f As Form1, box As String, ParamArray keys As Keys())
        Dim tb = Find(Of TextBox)(f, box)
        For Each key In keys
            For Each raise In {"OnKeyDown", "OnKeyUp"}
                GetType(Control).GetMethod(raise, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tb, {New KeyEventArgs(key)})
            Next
        Next
    End Sub

    Sub FillDetails(f As Form1, email As String)
        Find(Of TextBox)(f, "txtEmail").Text = email
        Find(Of ComboBox)(f, "cmbAge").Text = "30"
        Find(Of ComboBox)(f, "cmbGender").Text = "Female"
        Find(Of ComboBox)(f, "cmbDyslexic").Text = "No"
    End Sub

    ''' <summary>Opens the form and goes on to the given stage (3 to 6), typing nothing.</summary>
    Function OpenAt(stage As Integer) As Form1
        Dim f = Open()
        Click(f, "btnNextHCI")
        Click(f, "btnNextHome")
        If stage > 3 Then FillDetails(f, "someone@example.org") : Click(f, "btnNextDetails")
        If stage > 4 Then Click(f, "btnNextFreeForm")
        If stage > 5 Then Click(f, "btnNextCopy")
        Return f
    End Function

    Function Field(Of T)(f As Form1, name As String) As T
        Return CType(GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), T)
    End Function

    ''' <summary>The key events that the form holds in one of its typing arrays, as "keycode,D".</summary>
    Function Recorded(f As Form1, arrayName As String) As String()
        Dim rows = Field(Of Form1.Keystroke())(f, arrayName)
        Return rows.TakeWhile(Function(r) r.KeyCode IsNot Nothing).Select(Function(r) r.KeyCode & "," & r.Direction).ToArray()
    End Function

    ''' <summary>
    ''' Closes each dialog that the form opens over itself while the timer runs, noting its
    ''' caption: a message box is modal, so the click that opens it returns only once it is closed.
    ''' </summary>
    Function CloseDialogs(f As Form1, captions As List(Of String)) As Timer
        Dim t As New Timer() With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(o) o IsNot f).ToArray()
                                   captions.Add(d.Text)
                                   d.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

End Module
