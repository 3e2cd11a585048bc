Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices.Marshal
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

    Sub PlayIt()
        ' This Integer-to-String assignment compiles only because Option Strict is Off.
        strAudio = intAudio
        ' The warm-up clip plays only before item 1.
        If intAudio = 1 Then
            strFileName = strPath + "\Audiodummy.wav"
            Call New SoundClass().PlaySoundFile(strFileName)
        End If
        txtPlaying.Text = strAudio + " of 10"
        ' The number is padded to three digits, so intAudio 3 gives "Audio003.wav" in strPath.
        strFileName = strPath + "\Audio" + Format(intAudio, "000") + ".wav"
        Call New SoundClass().PlaySoundFile(strFileName)
        txtAudioInput.Focus()
    End Sub


	
End Class
