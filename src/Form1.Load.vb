' Scales the form's controls to the primary screen when the form loads, then sizes and centres the
' form and shows only the first panel. The class-level fields HeightFactor and WidthFactor are
' derived once from the screen size, the form's designer size and perCent. Every later step either
' multiplies a control's size, position or font size by those factors, or places a control against
' a neighbour that has already been scaled. The form itself is resized last, because the factors
' are computed from its designer size. The start tick count and working directory are also stored
' in class-level fields.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load event, before the form is first displayed, so the designer-sized
    ''' layout is never shown. Many statements read sizes set by earlier statements, so reordering
    ''' lines can change the layout.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' TickCount is the number of milliseconds since the system started, read at the moment the
        ' form loads. It is an Int32 that becomes negative after about 24.9 days of uptime.
        CompTime = Environment.TickCount
        ' This is the process working directory at load time. It depends on how the program was
        ' started and need not be the executable's folder.
        strPath = Environment.CurrentDirectory
        ' Screen height over the designer form height, times perCent, stored as Decimal. This must
        ' run before the form is resized near the end of this method, or the ratio would be near
        ' 1/perCent. Example with a hypothetical perCent of 0.9: a 1080-pixel screen and a
        ' 600-pixel form give 1080 / 600 * 0.9 = 1.62.
        HeightFactor = CDec(Screen.PrimaryScreen.Bounds.Height / Me.Height * perCent)
        ' Computed independently of HeightFactor, so the two factors differ whenever the screen's
        ' aspect ratio differs from the form's. Example: a 1920-pixel screen, an 800-pixel form
        ' and perCent 0.9 give 2.4 * 0.9 = 2.16, so layouts stretch wider than they grow taller.
        WidthFactor = CDec(Screen.PrimaryScreen.Bounds.Width / Me.Width * perCent)

        ' Heights and Tops are multiplied by HeightFactor, and Widths and Lefts by WidthFactor.
        ' The Decimal product is narrowed back to Integer with round-half-to-even, so a height of
        ' 25 at 1.62 becomes 40.5 and then 40.
        txtAudioInput.Height = txtAudioInput.Height * HeightFactor
        txtAudioInput.Width = txtAudioInput.Width * WidthFactor
        txtAudioInput.Top = txtAudioInput.Top * HeightFactor
        txtAudioInput.Left = txtAudioInput.Left * WidthFactor
        ' The font is replaced with a new one that has the same name and style and a point size
        ' multiplied by HeightFactor only. Text therefore tracks the height scaling, not the width
        ' scaling. Example: 12 pt at 1.62 becomes 19.44 pt.
        txtAudioInput.Font = New Font(txtAudioInput.Font.Name, txtAudioInput.Font.SizeInPoints * HeightFactor, txtAudioInput.Font.Style, GraphicsUnit.Point)

        txtCopyInput.Height = txtCopyInput.Height * HeightFactor
        txtCopyInput.Width = txtCopyInput.Width * WidthFactor
        txtCopyInput.Top = txtCopyInput.Top * HeightFactor
        txtCopyInput.Left = txtCopyInput.Left * WidthFactor
        txtCopyInput.Font = New Font(txtCopyInput.Font.Name, txtCopyInput.Font.SizeInPoints * HeightFactor, txtCopyInput.Font.Style, GraphicsUnit.Point)

        ' Only size and font are scaled here; txtCopySrc1 keeps its designer Top and Left. The
        ' separator and second part below are laid out from this control's Left and new Width.
        txtCopySrc1.Height = txtCopySrc1.Height * HeightFactor
        txtCopySrc1.Width = txtCopySrc1.Width * WidthFactor
        txtCopySrc1.Font = New Font(txtCopySrc1.Font.Name, txtCopySrc1.Font.SizeInPoints * HeightFactor, txtCopySrc1.Font.Style, GraphicsUnit.Point)

        txtSep2.Height = txtSep2.Height * HeightFactor
        txtSep2.Width = txtSep2.Width * WidthFactor
        ' The separator is butted against the right edge of the already-widened txtCopySrc1,
        ' instead of having its own Left scaled. This keeps the three boxes contiguous on one
        ' line.
        txtSep2.Left = txtCopySrc1.Left + txtCopySrc1.Width
        ' This reads txtSep2.Width after it was scaled two lines above; moving it earlier would
        ' place txtCopySrc2 against the old width. txtCopySrc2's Top is left unchanged.
        txtCopySrc2.Left = txtSep2.Left + txtSep2.Width
        txtSep2.Font = New Font(txtSep2.Font.Name, txtSep2.Font.SizeInPoints * HeightFactor, txtSep2.Font.Style, GraphicsUnit.Point)
        txtCopySrc2.Height = txtCopySrc2.Height * HeightFactor
        txtCopySrc2.Width = txtCopySrc2.Width * WidthFactor
        txtCopySrc2.Font = New Font(txtCopySrc2.Font.Name, txtCopySrc2.Font.SizeInPoints * HeightFactor, txtCopySrc2.Font.Style, GraphicsUnit.Point)

        ' txtEmail's Top is scaled but its Left is not, so it stays at its designer horizontal
        ' offset.
        txtEmail.Height = txtEmail.Height * HeightFactor
        txtEmail.Width = txtEmail.Width * WidthFactor
        txtEmail.Top = txtEmail.Top * HeightFactor
        txtEmail.Font = New Font(txtEmail.Font.Name, txtEmail.Font.SizeInPoints * HeightFactor, txtEmail.Font.Style, GraphicsUnit.Point)

        txtFFInput.Height = txtFFInput.Height * HeightFactor
        txtFFInput.Width = txtFFInput.Width * WidthFactor
        txtFFInput.Top = txtFFInput.Top * HeightFactor
        txtFFInput.Left = txtFFInput.Left * WidthFactor
        txtFFInput.Font = New Font(txtFFInput.Font.Name, txtFFInput.Font.SizeInPoints * HeightFactor, txtFFInput.Font.Style, GraphicsUnit.Point)

        ' txtHome1 keeps its designer position; only its size and font change. txtSep4 and
        ' txtHome2 are chained off its right edge below.
        txtHome1.Height = txtHome1.Height * HeightFactor
        txtHome1.Width = txtHome1.Width * WidthFactor
        txtHome1.Font = New Font(txtHome1.Font.Name, txtHome1.Font.SizeInPoints * HeightFactor, txtHome1.Font.Style, GraphicsUnit.Point)

        txtSep4.Height = txtSep4.Height * HeightFactor
        txtSep4.Width = txtSep4.Width * WidthFactor
        txtSep4.Font = New Font(txtSep4.Font.Name, txtSep4.Font.SizeInPoints * HeightFactor, txtSep4.Font.Style, GraphicsUnit.Point)
        ' The same contiguous layout as the copy-source line: the separator starts where txtHome1
        ' now ends, and txtHome2 starts where the separator ends. Both widths used here are
        ' already scaled.
        txtSep4.Left = txtHome1.Left + txtHome1.Width
        txtHome2.Left = txtSep4.Left + txtSep4.Width
        txtHome2.Height = txtHome2.Height * HeightFactor
        txtHome2.Width = txtHome2.Width * WidthFactor
        txtHome2.Font = New Font(txtHome2.Font.Name, txtHome2.Font.SizeInPoints * HeightFactor, txtHome2.Font.Style, GraphicsUnit.Point)

        ' txtInstr1 keeps its designer position. txtSep1 and txtInstr2 are placed immediately to
        ' its right after their widths are scaled.
        txtInstr1.Height = txtInstr1.Height * HeightFactor
        txtInstr1.Width = txtInstr1.Width * WidthFactor
        txtInstr1.Font = New Font(txtInstr1.Font.Name, txtInstr1.Font.SizeInPoints * HeightFactor, txtInstr1.Font.Style, GraphicsUnit.Point)
        txtSep1.Height = txtSep1.Height * HeightFactor
        txtSep1.Width = txtSep1.Width * WidthFactor
        txtSep1.Left = txtInstr1.Left + txtInstr1.Width
        txtInstr2.Left = txtSep1.Left + txtSep1.Width
        txtSep1.Font = New Font(txtSep1.Font.Name, txtSep1.Font.SizeInPoints * HeightFactor, txtSep1.Font.Style, GraphicsUnit.Point)
        txtInstr2.Height = txtInstr2.Height * HeightFactor
        txtInstr2.Width = txtInstr2.Width * WidthFactor
        txtInstr2.Font = New Font(txtInstr2.Font.Name, txtInstr2.Font.SizeInPoints * HeightFactor, txtInstr2.Font.Style, GraphicsUnit.Point)

        txtPlaying.Height = txtPlaying.Height * HeightFactor
        txtPlaying.Width = txtPlaying.Width * WidthFactor
        txtPlaying.Top = txtPlaying.Top * HeightFactor
        txtPlaying.Left = txtPlaying.Left * WidthFactor
        txtPlaying.Font = New Font(txtPlaying.Font.Name, txtPlaying.Font.SizeInPoints * HeightFactor, txtPlaying.Font.Style, GraphicsUnit.Point)

        txtSample.Height = txtSample.Height * HeightFactor
        txtSample.Width = txtSample.Width * WidthFactor
        txtSample.Top = txtSample.Top * HeightFactor
        txtSample.Left = txtSample.Left * WidthFactor
        txtSample.Font = New Font(txtSample.Font.Name, txtSample.Font.SizeInPoints * HeightFactor, txtSample.Font.Style, GraphicsUnit.Point)

        txtThanks1.Height = txtThanks1.Height * HeightFactor
        txtThanks1.Width = txtThanks1.Width * WidthFactor
        txtThanks1.Top = txtThanks1.Top * HeightFactor
        txtThanks1.Left = txtThanks1.Left * WidthFactor
        txtThanks1.Font = New Font(txtThanks1.Font.Name, txtThanks1.Font.SizeInPoints * HeightFactor, txtThanks1.Font.Style, GraphicsUnit.Point)

        ' Unlike the other separators, txtSep3 also has its Top scaled. Its Left is still chained
        ' to txtThanks1's scaled right edge.
        txtSep3.Height = txtSep3.Height * HeightFactor
        txtSep3.Width = txtSep3.Width * WidthFactor
        txtSep3.Left = txtThanks1.Left + txtThanks1.Width
        txtSep3.Top = txtSep3.Top * HeightFactor
        txtSep3.Font = New Font(txtSep3.Font.Name, txtSep3.Font.SizeInPoints * HeightFactor, txtSep3.Font.Style, GraphicsUnit.Point)
        txtThanks2.Height = txtThanks2.Height * HeightFactor
        txtThanks2.Width = txtThanks2.Width * WidthFactor
        ' txtThanks2's Top is scaled from its own designer value, not copied from txtSep3. The two
        ' stay vertically aligned only if they started at the same Top.
        txtThanks2.Top = txtThanks2.Top * HeightFactor
        txtThanks2.Left = txtSep3.Left + txtSep3.Width
        txtThanks2.Font = New Font(txtThanks2.Font.Name, txtThanks2.Font.SizeInPoints * HeightFactor, txtThanks2.Font.Style, GraphicsUnit.Point)

        ' The navigation buttons get full scaling of size, both coordinates and font.
        btnDone.Height = btnDone.Height * HeightFactor
        btnDone.Width = btnDone.Width * WidthFactor
        btnDone.Top = btnDone.Top * HeightFactor
        btnDone.Left = btnDone.Left * WidthFactor
        btnDone.Font = New Font(btnDone.Font.Name, btnDone.Font.SizeInPoints * HeightFactor, btnDone.Font.Style, GraphicsUnit.Point)

        btnNextAudio.Height = btnNextAudio.Height * HeightFactor
        btnNextAudio.Width = btnNextAudio.Width * WidthFactor
        btnNextAudio.Top = btnNextAudio.Top * HeightFactor
        btnNextAudio.Left = btnNextAudio.Left * WidthFactor
        btnNextAudio.Font = New Font(btnNextAudio.Font.Name, btnNextAudio.Font.SizeInPoints * HeightFactor, btnNextAudio.Font.Style, GraphicsUnit.Point)

        btnNextCopy.Height = btnNextCopy.Height * HeightFactor
        btnNextCopy.Width = btnNextCopy.Width * WidthFactor
        btnNextCopy.Top = btnNextCopy.Top * HeightFactor
        btnNextCopy.Left = btnNextCopy.Left * WidthFactor
        btnNextCopy.Font = New Font(btnNextCopy.Font.Name, btnNextCopy.Font.SizeInPoints * HeightFactor, btnNextCopy.Font.Style, GraphicsUnit.Point)

        btnNextDetails.Height = btnNextDetails.Height * HeightFactor
        btnNextDetails.Width = btnNextDetails.Width * WidthFactor
        btnNextDetails.Top = btnNextDetails.Top * HeightFactor
        btnNextDetails.Left = btnNextDetails.Left * WidthFactor
        btnNextDetails.Font = New Font(btnNextDetails.Font.Name, btnNextDetails.Font.SizeInPoints * HeightFactor, btnNextDetails.Font.Style, GraphicsUnit.Point)

        btnNextFreeForm.Height = btnNextFreeForm.Height * HeightFactor
        btnNextFreeForm.Width = btnNextFreeForm.Width * WidthFactor
        btnNextFreeForm.Top = btnNextFreeForm.Top * HeightFactor
        btnNextFreeForm.Left = btnNextFreeForm.Left * WidthFactor
        btnNextFreeForm.Font = New Font(btnNextFreeForm.Font.Name, btnNextFreeForm.Font.SizeInPoints * HeightFactor, btnNextFreeForm.Font.Style, GraphicsUnit.Point)

        btnNextHCI.Height = btnNextHCI.Height * HeightFactor
        btnNextHCI.Width = btnNextHCI.Width * WidthFactor
        btnNextHCI.Top = btnNextHCI.Top * HeightFactor
        btnNextHCI.Left = btnNextHCI.Left * WidthFactor
        btnNextHCI.Font = New Font(btnNextHCI.Font.Name, btnNextHCI.Font.SizeInPoints * HeightFactor, btnNextHCI.Font.Style, GraphicsUnit.Point)

        btnNextHome.Height = btnNextHome.Height * HeightFactor
        btnNextHome.Width = btnNextHome.Width * WidthFactor
        btnNextHome.Top = btnNextHome.Top * HeightFactor
        btnNextHome.Left = btnNextHome.Left * WidthFactor
        btnNextHome.Font = New Font(btnNextHome.Font.Name, btnNextHome.Font.SizeInPoints * HeightFactor, btnNextHome.Font.Style, GraphicsUnit.Point)

        ' The phrase buttons' size and position get an extra 1% beyond the screen factors.
        ' Example: a Left of 200 at WidthFactor 2.16 becomes 432 * 1.01 = 436.32, which rounds to
        ' 436. Because both size and position grow by 1%, the gaps between these buttons grow by
        ' 1% as well.
        btnPhrase1.Height = btnPhrase1.Height * HeightFactor * 1.01
        btnPhrase1.Width = btnPhrase1.Width * WidthFactor * 1.01
        btnPhrase1.Top = btnPhrase1.Top * HeightFactor * 1.01
        btnPhrase1.Left = btnPhrase1.Left * WidthFactor * 1.01
        ' The font uses HeightFactor without the extra 1%, so the text is marginally smaller
        ' relative to the enlarged button.
        btnPhrase1.Font = New Font(btnPhrase1.Font.Name, btnPhrase1.Font.SizeInPoints * HeightFactor, btnPhrase1.Font.Style, GraphicsUnit.Point)
        btnPhrase2.Height = btnPhrase2.Height * HeightFactor * 1.01
        btnPhrase2.Width = btnPhrase2.Width * WidthFactor * 1.01
        btnPhrase2.Top = btnPhrase2.Top * HeightFactor * 1.01
        btnPhrase2.Left = btnPhrase2.Left * WidthFactor * 1.01
        btnPhrase2.Font = New Font(btnPhrase2.Font.Name, btnPhrase2.Font.SizeInPoints * HeightFactor, btnPhrase2.Font.Style, GraphicsUnit.Point)
        btnPhrase3.Height = btnPhrase3.Height * HeightFactor * 1.01
        btnPhrase3.Width = btnPhrase3.Width * WidthFactor * 1.01
        btnPhrase3.Top = btnPhrase3.Top * HeightFactor * 1.01
        btnPhrase3.Left = btnPhrase3.Left * WidthFactor * 1.01
        btnPhrase3.Font = New Font(btnPhrase3.Font.Name, btnPhrase3.Font.SizeInPoints * HeightFactor, btnPhrase3.Font.Style, GraphicsUnit.Point)
        btnPhrase4.Height = btnPhrase4.Height * HeightFactor * 1.01
        btnPhrase4.Width = btnPhrase4.Width * WidthFactor * 1.01
        btnPhrase4.Top = btnPhrase4.Top * HeightFactor * 1.01
        btnPhrase4.Left = btnPhrase4.Left * WidthFactor * 1.01
        btnPhrase4.Font = New Font(btnPhrase4.Font.Name, btnPhrase4.Font.SizeInPoints * HeightFactor, btnPhrase4.Font.Style, GraphicsUnit.Point)
        btnPhrase5.Height = btnPhrase5.Height * HeightFactor * 1.01
        btnPhrase5.Width = btnPhrase5.Width * WidthFactor * 1.01
        btnPhrase5.Top = btnPhrase5.Top * HeightFactor * 1.01
        btnPhrase5.Left = btnPhrase5.Left * WidthFactor * 1.01
        btnPhrase5.Font = New Font(btnPhrase5.Font.Name, btnPhrase5.Font.SizeInPoints * HeightFactor, btnPhrase5.Font.Style, GraphicsUnit.Point)
        btnPhrase6.Height = btnPhrase6.Height * HeightFactor * 1.01
        btnPhrase6.Width = btnPhrase6.Width * WidthFactor * 1.01
        btnPhrase6.Top = btnPhrase6.Top * HeightFactor * 1.01
        btnPhrase6.Left = btnPhrase6.Left * WidthFactor * 1.01
        btnPhrase6.Font = New Font(btnPhrase6.Font.Name, btnPhrase6.Font.SizeInPoints * HeightFactor, btnPhrase6.Font.Style, GraphicsUnit.Point)
        btnPhrase7.Height = btnPhrase7.Height * HeightFactor * 1.01
        btnPhrase7.Width = btnPhrase7.Width * WidthFactor * 1.01
        btnPhrase7.Top = btnPhrase7.Top * HeightFactor * 1.01
        btnPhrase7.Left = btnPhrase7.Left * WidthFactor * 1.01
        btnPhrase7.Font = New Font(btnPhrase7.Font.Name, btnPhrase7.Font.SizeInPoints * HeightFactor, btnPhrase7.Font.Style, GraphicsUnit.Point)
        btnPhrase8.Height = btnPhrase8.Height * HeightFactor * 1.01
        btnPhrase8.Width = btnPhrase8.Width * WidthFactor * 1.01
        btnPhrase8.Top = btnPhrase8.Top * HeightFactor * 1.01
        btnPhrase8.Left = btnPhrase8.Left * WidthFactor * 1.01
        btnPhrase8.Font = New Font(btnPhrase8.Font.Name, btnPhrase8.Font.SizeInPoints * HeightFactor, btnPhrase8.Font.Style, GraphicsUnit.Point)
        btnPhrase9.Height = btnPhrase9.Height * HeightFactor * 1.01
        btnPhrase9.Width = btnPhrase9.Width * WidthFactor * 1.01
        btnPhrase9.Top = btnPhrase9.Top * HeightFactor * 1.01
        btnPhrase9.Left = btnPhrase9.Left * WidthFactor * 1.01
        btnPhrase9.Font = New Font(btnPhrase9.Font.Name, btnPhrase9.Font.SizeInPoints * HeightFactor, btnPhrase9.Font.Style, GraphicsUnit.Point)
        btnPhrase10.Height = btnPhrase10.Height * HeightFactor * 1.01
        btnPhrase10.Width = btnPhrase10.Width * WidthFactor * 1.01
        btnPhrase10.Top = btnPhrase10.Top * HeightFactor * 1.01
        btnPhrase10.Left = btnPhrase10.Left * WidthFactor * 1.01
        btnPhrase10.Font = New Font(btnPhrase10.Font.Name, btnPhrase10.Font.SizeInPoints * HeightFactor, btnPhrase10.Font.Style, GraphicsUnit.Point)

        ' Button1 anchors the first column. Its Top is scaled, but its Left stays at the designer
        ' value.
        Button1.Height = Button1.Height * HeightFactor
        Button1.Width = Button1.Width * WidthFactor
        Button1.Top = Button1.Top * HeightFactor
        Button1.Font = New Font(Button1.Font.Name, Button1.Font.SizeInPoints * HeightFactor, Button1.Font.Style, GraphicsUnit.Point)
        Button2.Height = Button2.Height * HeightFactor
        Button2.Width = Button2.Width * WidthFactor
        ' Buttons 2 to 5 are stacked directly under the previous button, using that button's
        ' scaled Top and Height, so any designer gaps between them are removed. Example: Top 10
        ' and Height 30 at 1.62 give 16 and 49, so Button2.Top is 65.
        Button2.Top = Button1.Top + Button1.Height
        Button2.Font = New Font(Button2.Font.Name, Button2.Font.SizeInPoints * HeightFactor, Button2.Font.Style, GraphicsUnit.Point)
        Button3.Height = Button3.Height * HeightFactor
        Button3.Width = Button3.Width * WidthFactor
        Button3.Top = Button2.Top + Button2.Height
        Button3.Font = New Font(Button3.Font.Name, Button3.Font.SizeInPoints * HeightFactor, Button3.Font.Style, GraphicsUnit.Point)
        Button4.Height = Button4.Height * HeightFactor
        Button4.Width = Button4.Width * WidthFactor
        Button4.Top = Button3.Top + Button3.Height
        Button4.Font = New Font(Button4.Font.Name, Button4.Font.SizeInPoints * HeightFactor, Button4.Font.Style, GraphicsUnit.Point)
        Button5.Height = Button5.Height * HeightFactor
        Button5.Width = Button5.Width * WidthFactor
        Button5.Top = Button4.Top + Button4.Height
        Button5.Font = New Font(Button5.Font.Name, Button5.Font.SizeInPoints * HeightFactor, Button5.Font.Style, GraphicsUnit.Point)
        Button6.Height = Button6.Height * HeightFactor
        Button6.Width = Button6.Width * WidthFactor
        ' Button6 starts a second column. Its Top is scaled from its own designer value, and its
        ' Left is the right edge of Button1.
        Button6.Top = Button6.Top * HeightFactor
        Button6.Left = Button1.Left + Button1.Width
        Button6.Font = New Font(Button6.Font.Name, Button6.Font.SizeInPoints * HeightFactor, Button6.Font.Style, GraphicsUnit.Point)
        Button7.Height = Button7.Height * HeightFactor
        Button7.Width = Button7.Width * WidthFactor
        ' Each of Buttons 7 to 10 sits right of the matching button 2 to 5 and directly under the
        ' previous second-column button. The two columns line up row by row only if Button6's
        ' scaled Top equals Button1's.
        Button7.Left = Button2.Left + Button2.Width
        Button7.Top = Button6.Top + Button6.Height
        Button7.Font = New Font(Button7.Font.Name, Button7.Font.SizeInPoints * HeightFactor, Button7.Font.Style, GraphicsUnit.Point)
        Button8.Height = Button8.Height * HeightFactor
        Button8.Width = Button8.Width * WidthFactor
        Button8.Left = Button3.Left + Button3.Width
        Button8.Top = Button7.Top + Button7.Height
        Button8.Font = New Font(Button8.Font.Name, Button8.Font.SizeInPoints * HeightFactor, Button8.Font.Style, GraphicsUnit.Point)
        Button9.Height = Button9.Height * HeightFactor
        Button9.Width = Button9.Width * WidthFactor
        Button9.Left = Button4.Left + Button4.Width
        Button9.Top = Button8.Top + Button8.Height
        Button9.Font = New Font(Button9.Font.Name, Button9.Font.SizeInPoints * HeightFactor, Button9.Font.Style, GraphicsUnit.Point)
        Button10.Height = Button10.Height * HeightFactor
        Button10.Width = Button10.Width * WidthFactor
        Button10.Left = Button5.Left + Button5.Width
        Button10.Top = Button9.Top + Button9.Height
        Button10.Font = New Font(Button10.Font.Name, Button10.Font.SizeInPoints * HeightFactor, Button10.Font.Style, GraphicsUnit.Point)

        ' The combo boxes have their Top scaled but keep their designer Left.
        cmbAge.Height = cmbAge.Height * HeightFactor
        cmbAge.Width = cmbAge.Width * WidthFactor
        cmbAge.Top = cmbAge.Top * HeightFactor
        cmbAge.Font = New Font(cmbAge.Font.Name, cmbAge.Font.SizeInPoints * HeightFactor, cmbAge.Font.Style, GraphicsUnit.Point)

        cmbDyslexic.Height = cmbDyslexic.Height * HeightFactor
        cmbDyslexic.Width = cmbDyslexic.Width * WidthFactor
        cmbDyslexic.Top = cmbDyslexic.Top * HeightFactor
        cmbDyslexic.Font = New Font(cmbDyslexic.Font.Name, cmbDyslexic.Font.SizeInPoints * HeightFactor, cmbDyslexic.Font.Style, GraphicsUnit.Point)

        cmbGender.Height = cmbGender.Height * HeightFactor
        cmbGender.Width = cmbGender.Width * WidthFactor
        cmbGender.Top = cmbGender.Top * HeightFactor
        cmbGender.Font = New Font(cmbGender.Font.Name, cmbGender.Font.SizeInPoints * HeightFactor, cmbGender.Font.Style, GraphicsUnit.Point)

        ' The group boxes get full scaling of size, position and font.
        grpAudio.Height = grpAudio.Height * HeightFactor
        grpAudio.Width = grpAudio.Width * WidthFactor
        grpAudio.Top = grpAudio.Top * HeightFactor
        grpAudio.Left = grpAudio.Left * WidthFactor
        grpAudio.Font = New Font(grpAudio.Font.Name, grpAudio.Font.SizeInPoints * HeightFactor, grpAudio.Font.Style, GraphicsUnit.Point)

        grpDetails.Height = grpDetails.Height * HeightFactor
        grpDetails.Width = grpDetails.Width * WidthFactor
        grpDetails.Top = grpDetails.Top * HeightFactor
        grpDetails.Left = grpDetails.Left * WidthFactor
        grpDetails.Font = New Font(grpDetails.Font.Name, grpDetails.Font.SizeInPoints * HeightFactor, grpDetails.Font.Style, GraphicsUnit.Point)

        grpCopy.Height = grpCopy.Height * HeightFactor
        grpCopy.Width = grpCopy.Width * WidthFactor
        grpCopy.Top = grpCopy.Top * HeightFactor
        grpCopy.Left = grpCopy.Left * WidthFactor
        grpCopy.Font = New Font(grpCopy.Font.Name, grpCopy.Font.SizeInPoints * HeightFactor, grpCopy.Font.Style, GraphicsUnit.Point)

        grpFreeForm.Height = grpFreeForm.Height * HeightFactor
        grpFreeForm.Width = grpFreeForm.Width * WidthFactor
        grpFreeForm.Top = grpFreeForm.Top * HeightFactor
        grpFreeForm.Left = grpFreeForm.Left * WidthFactor
        grpFreeForm.Font = New Font(grpFreeForm.Font.Name, grpFreeForm.Font.SizeInPoints * HeightFactor, grpFreeForm.Font.Style, GraphicsUnit.Point)

        grpHCI.Height = grpHCI.Height * HeightFactor
        grpHCI.Width = grpHCI.Width * WidthFactor
        grpHCI.Top = grpHCI.Top * HeightFactor
        grpHCI.Left = grpHCI.Left * WidthFactor
        grpHCI.Font = New Font(grpHCI.Font.Name, grpHCI.Font.SizeInPoints * HeightFactor, grpHCI.Font.Style, GraphicsUnit.Point)

        grpHome.Height = grpHome.Height * HeightFactor
        grpHome.Width = grpHome.Width * WidthFactor
        grpHome.Top = grpHome.Top * HeightFactor
        grpHome.Left = grpHome.Left * WidthFactor
        grpHome.Font = New Font(grpHome.Font.Name, grpHome.Font.SizeInPoints * HeightFactor, grpHome.Font.Style, GraphicsUnit.Point)

        grpThanks.Height = grpThanks.Height * HeightFactor
        grpThanks.Width = grpThanks.Width * WidthFactor
        grpThanks.Top = grpThanks.Top * HeightFactor
        grpThanks.Left = grpThanks.Left * WidthFactor
        grpThanks.Font = New Font(grpThanks.Font.Name, grpThanks.Font.SizeInPoints * HeightFactor, grpThanks.Font.Style, GraphicsUnit.Point)

        ' Most labels scale Top, size and font but keep their designer Left. Label4 and Label9 are
        ' the exceptions and also scale Left.
        Label1.Height = Label1.Height * HeightFactor
        Label1.Width = Label1.Width * WidthFactor
        Label1.Top = Label1.Top * HeightFactor
        Label1.Font = New Font(Label1.Font.Name, Label1.Font.SizeInPoints * HeightFactor, Label1.Font.Style, GraphicsUnit.Point)
        Label2.Height = Label2.Height * HeightFactor
        Label2.Width = Label2.Width * WidthFactor
        Label2.Top = Label2.Top * HeightFactor
        Label2.Font = New Font(Label2.Font.Name, Label2.Font.SizeInPoints * HeightFactor, Label2.Font.Style, GraphicsUnit.Point)
        Label3.Height = Label3.Height * HeightFactor
        Label3.Width = Label3.Width * WidthFactor
        Label3.Top = Label3.Top * HeightFactor
        Label3.Font = New Font(Label3.Font.Name, Label3.Font.SizeInPoints * HeightFactor, Label3.Font.Style, GraphicsUnit.Point)
        Label4.Height = Label4.Height * HeightFactor
        Label4.Width = Label4.Width * WidthFactor
        Label4.Top = Label4.Top * HeightFactor
        Label4.Left = Label4.Left * WidthFactor
        Label4.Font = New Font(Label4.Font.Name, Label4.Font.SizeInPoints * HeightFactor, Label4.Font.Style, GraphicsUnit.Point)
        Label5.Height = Label5.Height * HeightFactor
        Label5.Width = Label5.Width * WidthFactor
        Label5.Top = Label5.Top * HeightFactor
        Label5.Font = New Font(Label5.Font.Name, Label5.Font.SizeInPoints * HeightFactor, Label5.Font.Style, GraphicsUnit.Point)
        Label7.Height = Label7.Height * HeightFactor
        Label7.Width = Label7.Width * WidthFactor
        Label7.Top = Label7.Top * HeightFactor
        Label7.Font = New Font(Label7.Font.Name, Label7.Font.SizeInPoints * HeightFactor, Label7.Font.Style, GraphicsUnit.Point)
        Label9.Height = Label9.Height * HeightFactor
        Label9.Width = Label9.Width * WidthFactor
        Label9.Top = Label9.Top * HeightFactor
        Label9.Left = Label9.Left * WidthFactor
        Label9.Font = New Font(Label9.Font.Name, Label9.Font.SizeInPoints * HeightFactor, Label9.Font.Style, GraphicsUnit.Point)

        ' lblDetails and lblTitle keep their designer Top and Left; only their size and font are
        ' scaled.
        lblDetails.Height = lblDetails.Height * HeightFactor
        lblDetails.Width = lblDetails.Width * WidthFactor
        lblDetails.Font = New Font(lblDetails.Font.Name, lblDetails.Font.SizeInPoints * HeightFactor, lblDetails.Font.Style, GraphicsUnit.Point)
        lblTitle.Height = lblTitle.Height * HeightFactor
        lblTitle.Width = lblTitle.Width * WidthFactor
        lblTitle.Font = New Font(lblTitle.Font.Name, lblTitle.Font.SizeInPoints * HeightFactor, lblTitle.Font.Style, GraphicsUnit.Point)

        ' The form is resized last so the factors above were derived from its designer size. The
        ' new size equals designer size times factor, so controls keep their proportion to the
        ' form. Example: 1920 * 0.9 = 1728 wide and 1080 * 0.9 = 972 high.
        Me.Width = CInt(Screen.PrimaryScreen.Bounds.Width * perCent)
        Me.Height = CInt(Screen.PrimaryScreen.Bounds.Height * perCent)
        ' The form is centred within the full primary-screen bounds, not the working area.
        ' Example: (1920 - 1728) / 2 = 96 for Left and (1080 - 972) / 2 = 54 for Top.
        Me.Left = CInt((Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2)
        Me.Top = CInt((Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)

        ' Of the group panels, only grpHCI is left visible, so it is the first panel the user
        ' sees; each of the other six groups is hidden.
        grpHome.Visible = False
        grpHCI.Visible = True

        grpCopy.Visible = False
        grpAudio.Visible = False
        grpDetails.Visible = False
        grpFreeForm.Visible = False
        grpThanks.Visible = False

        ' The instruction boxes and their separator are made visible, and their text is set at run
        ' time, replacing any designer text. Their widths were scaled before this text was
        ' assigned.
        txtInstr1.Visible = True
        txtInstr2.Visible = True
        txtSep1.Visible = True
        txtInstr1.Text = "So that you are best able to interact with this application, please set up the text and background combination that you find most comfortable."
        txtInstr2.Text = "Your choices will be applied to all elements of the application which display text or ask you for input."


    End Sub
End Class
