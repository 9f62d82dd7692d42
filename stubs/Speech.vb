' Stand-in for System.Speech, whose package throws PlatformNotSupportedException under Mono:
' RegistrationForm only creates a SpeechSynthesizer.
Namespace Global.System.Speech.Synthesis
    Public Class SpeechSynthesizer
    End Class
End Namespace
