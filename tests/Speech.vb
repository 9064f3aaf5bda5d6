Imports System.IO

''' <summary>
''' Puts a recording espeak-ng first on PATH, so that a test reads what the SAPI voice stand-in
''' was asked to say (one line a Speak call: "-s SPEED -a AMPLITUDE -- TEXT").
''' </summary>
Public Module Speech

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "dortaza-tests-speech-" & Process.GetCurrentProcess().Id)
    Private ReadOnly Log As String = Path.Combine(Folder, "spoken.log")

    Public Sub Record()
        If Not Directory.Exists(Folder) Then
            Directory.CreateDirectory(Folder)
            File.WriteAllText(Path.Combine(Folder, "espeak-ng"), "#!/bin/sh" & vbLf & "echo ""$@"" >> """ & Log & """" & vbLf)
            Shell("chmod +x " & Path.Combine(Folder, "espeak-ng"), AppWinStyle.Hide, True)
        End If
        Dim pathVar As String = Environment.GetEnvironmentVariable("PATH")
        If Not pathVar.StartsWith(Folder & ":") Then Environment.SetEnvironmentVariable("PATH", Folder & ":" & pathVar)
        If File.Exists(Log) Then File.Delete(Log)
    End Sub

    ''' <summary>The Speak calls since Record, as the espeak-ng arguments.</summary>
    Public Function Spoken() As List(Of String)
        Return If(File.Exists(Log), File.ReadAllLines(Log).ToList(), New List(Of String))
    End Function

    ''' <summary>The texts spoken since Record.</summary>
    Public Function Texts() As List(Of String)
        Return Spoken().Select(Function(l) l.Substring(l.IndexOf("-- ") + 3)).ToList()
    End Function
End Module
