' Stand-in for the client of an online translation service, which no registry serves and no
' machine here can reach. It looks the whole text up, ignoring case and surrounding spaces and
' punctuation (a double-clicked "cold." is looked up as "cold"), in a glossary of tab-separated
' "text<TAB>translation" lines in the file that the environment variable TRANSLATE_GLOSSARY
' names. With no glossary, or no line for the text, it throws, as the service does without a
' connection.
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Google.API.Translate

    Public Class TranslateClient

        Public Sub New(ByVal referrer As String)
        End Sub

        ''' <summary>Returns the translation of text into the language named by toLanguage.</summary>
        Public Function TranslateAndDetect(ByVal text As String, ByVal toLanguage As String, ByVal detectedLanguage As String) As String
            Dim path As String = Environment.GetEnvironmentVariable("TRANSLATE_GLOSSARY")
            If String.IsNullOrEmpty(path) OrElse Not File.Exists(path) Then
                Throw New InvalidOperationException("The translation service cannot be reached.")
            End If
            Dim wanted As String = Regex.Replace(If(text, ""), "^[\s\p{P}]+|[\s\p{P}]+$", "")
            For Each line As String In File.ReadAllLines(path)
                Dim parts() As String = line.Split(ControlChars.Tab)
                If parts.Length >= 2 AndAlso String.Equals(parts(0).Trim(), wanted, StringComparison.OrdinalIgnoreCase) Then
                    Return parts(1).Trim()
                End If
            Next
            Throw New InvalidOperationException("No translation into """ & toLanguage & """ for """ & wanted & """.")
        End Function
    End Class
End Namespace
