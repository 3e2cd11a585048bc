Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices.Marshal
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	#Region "Windows Form Designer generated code "

    Sub PlayIt()
        ' This Integer-to-String assignment compiles only because Option Strict is Off.
        charAudio = intAudio
        ' The warm-up clip plays only before item 1.
        If intAudio = 1 Then
            strFileName = strPath + "\Audiodummy.wav"
            Dim SoundClass As New Form1.SoundClass
            SoundClass.PlaySoundFile(strFileName)
        End If
        charAudio = intAudio
        txtPlaying.Text = charAudio + " of 10"
        ' The number is padded to three digits, so intAudio 3 gives "Audio003.wav" in strPath.
        strFileName = strPath + "\Audio" + Format(intAudio, "000") + ".wav"
        Dim SoundClass2 As New Form1.SoundClass
        SoundClass2.PlaySoundFile(strFileName)
        txtAudioInput.Focus()
    End Sub


	
#End Region 
End Class
