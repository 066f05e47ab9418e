' Stand-in for the Windows speech library (SAPI's SpeechLib COM types), which only Windows has.
' SpVoice hands the text to Debian's espeak-ng.

Public Enum SpeechVoiceSpeakFlags
    SVSFDefault = 0
    SVSFlagsAsync = 1
End Enum

<ComImport(), Guid("269316D8-57BD-11D2-9EEE-00C04F797396"), CoClass(GetType(SpVoiceClass))>
Public Interface SpVoice
    Function Speak(ByVal Text As String, Optional ByVal Flags As SpeechVoiceSpeakFlags = SpeechVoiceSpeakFlags.SVSFDefault) As Integer
End Interface

Public Class SpVoiceClass
    Implements SpVoice

    ' Speaks Text; with SVSFlagsAsync it returns while espeak-ng is still speaking.
    Public Function Speak(ByVal Text As String, Optional ByVal Flags As SpeechVoiceSpeakFlags = SpeechVoiceSpeakFlags.SVSFDefault) As Integer Implements SpVoice.Speak
        Dim espeak As Process = Process.Start(New ProcessStartInfo("espeak-ng", "--stdin") With {.UseShellExecute = False, .RedirectStandardInput = True})
        espeak.StandardInput.Write(Text)
        espeak.StandardInput.Close()
        If (Flags And SpeechVoiceSpeakFlags.SVSFlagsAsync) = 0 Then espeak.WaitForExit()
        Return 0
    End Function
End Class
