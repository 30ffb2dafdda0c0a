' Stand-in for the effects mod's installer, which the configurator starts as
' "ENBSeries Installer.exe /cfg "<ini>" "<game folder>"" to put the active profile into the game.
' It only copies the given ini into the game folder as enbseries.ini.
Module Installer
    Function Main(ByVal Args() As String) As Integer
        If Args.Length < 3 OrElse Args(0).ToLower <> "/cfg" Then
            Console.Error.WriteLine("Usage: ""ENBSeries Installer.exe"" /cfg ""<ini file>"" ""<game folder>""")
            Return 1
        End If

        Dim Ini As String = Args(1), GameFolder As String = Args(2)

        If GameFolder.Trim = "" OrElse Not Directory.Exists(GameFolder) Then
            Console.Error.WriteLine("The game folder '" & GameFolder & "' does not exist; nothing was copied.")
            Return 1
        End If

        Try
            File.Copy(Ini, Path.Combine(GameFolder, "enbseries.ini"), True)
        Catch ex As Exception
            Console.Error.WriteLine("Unable to copy '" & Ini & "': " & ex.Message)
            Return 1
        End Try

        Return 0
    End Function
End Module
