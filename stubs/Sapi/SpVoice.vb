' Stand-in for the Windows SAPI voice (COM ProgId "SAPI.SpVoice"), which is not to be had here.
' CreateObject("SAPI.spvoice") finds this class by its ProgId. Speak hands the text on to
' espeak-ng, with Rate and Volume mapped onto its speed and amplitude, and returns when the
' speech has ended, as SAPI's Speak does.
Imports System.Diagnostics
Imports System.Runtime.InteropServices

<ComVisible(True), ProgId("SAPI.SpVoice")>
Public Class SpVoice

    ''' <summary>Speaking rate from -10 (slowest) to 10 (fastest); 0 is normal.</summary>
    Public Property Rate As Integer

    ''' <summary>Loudness from 0 to 100.</summary>
    Public Property Volume As Integer = 100

    ''' <summary>Speaks the text and waits until it has been spoken.</summary>
    Public Function Speak(ByVal Text As String) As Integer
        If String.IsNullOrEmpty(Text) Then Return 0
        ' espeak-ng speaks 175 words a minute by default; SAPI's rate steps scale that by up to
        ' three times faster or slower at the ends of its range.
        Dim speed As Integer = CInt(175 * Math.Pow(3, Math.Max(-10, Math.Min(10, Rate)) / 10.0))
        Dim amplitude As Integer = Math.Max(0, Math.Min(100, Volume))
        Dim info As New ProcessStartInfo("espeak-ng")
        info.Arguments = "-s " & speed & " -a " & amplitude & " -- """ & Text.Replace("""", "") & """"
        info.UseShellExecute = False
        info.CreateNoWindow = True
        info.RedirectStandardError = True
        Using p As Process = Process.Start(info)
            p.StandardError.ReadToEnd()
            p.WaitForExit()
        End Using
        Return 1
    End Function
End Class
