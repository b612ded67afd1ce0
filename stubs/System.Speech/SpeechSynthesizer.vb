' Stand-in for the System.Speech assembly of Windows, which can't be had here: only the members that
' MainForm calls. It speaks through espeak-ng into speech.wav in the temp folder, prints one line a call,
' and raises VisemeReached for each phoneme that espeak-ng reports. Async calls finish before they return.
Imports System.Diagnostics
Imports System.IO

Namespace System.Speech.Synthesis

    Public Class Prompt
    End Class

    Public Class VisemeReachedEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' Viseme has a public setter here, but in System.Speech it is read-only and set by the
        ''' synthesizer.
        ''' </summary>
        Public Property Viseme As Integer
    End Class

    Public Class SpeechSynthesizer
        Private Const Phonemes As String = "@aOoeEU3iIjuwhrlszSZTDfvdtnkgNpbm"
        Private Shared ReadOnly Visemes As Integer() = {1, 2, 3, 8, 4, 4, 4, 5, 6, 6, 6, 7, 7, 12, 13, 14, 15, 15, 16, 16, 17, 17, 18, 18, 19, 19, 19, 20, 20, 20, 21, 21, 21}

        ''' <summary>
        ''' Rate and Volume accept any value here, unlike System.Speech, which throws
        ''' ArgumentOutOfRangeException for a Rate outside -10 to 10 or a Volume outside 0 to 100.
        ''' </summary>
        Public Property Rate As Integer
        Public Property Volume As Integer = 100
        Public Event VisemeReached As EventHandler(Of VisemeReachedEventArgs)

        Public Sub Speak(ByVal textToSpeak As String)
            Run("Speak", textToSpeak, "")
        End Sub

        Public Function SpeakAsync(ByVal textToSpeak As String) As Prompt
            Run("SpeakAsync", textToSpeak, "")
            Return New Prompt()
        End Function

        Public Sub SpeakSsml(ByVal textToSpeak As String)
            Run("SpeakSsml", CheckSsml(textToSpeak), "-m ")
        End Sub

        Public Function SpeakSsmlAsync(ByVal textToSpeak As String) As Prompt
            Run("SpeakSsmlAsync", CheckSsml(textToSpeak), "-m ")
            Return New Prompt()
        End Function

        Private Shared Function CheckSsml(ByVal ssml As String) As String
            Dim doc As New Xml.XmlDocument()
            Try
                doc.LoadXml(ssml)
            Catch ex As Xml.XmlException
                Throw New FormatException("The text is not valid SSML: " & ex.Message, ex)
            End Try
            If doc.DocumentElement.LocalName <> "speak" Then Throw New FormatException("The SSML root element must be <speak>.")
            Return ssml
        End Function

        Private Sub Run(ByVal method As String, ByVal text As String, ByVal flags As String)
            Console.WriteLine("{0} rate={1} volume={2}: {3}", method, Rate, Volume, text)
            Dim info As New ProcessStartInfo("espeak-ng", String.Format("-x {0}-s {1} -a {2} -w ""{3}"" --stdin", flags, 175 + Rate * 15, Volume, Path.Combine(Path.GetTempPath(), "speech.wav")))
            info.UseShellExecute = False
            info.RedirectStandardInput = True
            info.RedirectStandardOutput = True
            Using p As Process = Process.Start(info)
                p.StandardInput.Write(text)
                p.StandardInput.Close()
                Dim output As String = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                For Each c As Char In output.Trim()
                    Dim i As Integer = Phonemes.IndexOf(c)
                    If Char.IsWhiteSpace(c) OrElse c = "_"c Then
                        RaiseEvent VisemeReached(Me, New VisemeReachedEventArgs With {.Viseme = 0})
                    ElseIf i >= 0 Then
                        RaiseEvent VisemeReached(Me, New VisemeReachedEventArgs With {.Viseme = Visemes(i)})
                    End If
                Next
            End Using
        End Sub
    End Class
End Namespace
