''' <summary>
''' Shows the splash form, checks three named labels against expected text, prints each mismatch and
''' returns 1 as the exit code if any differ.
''' </summary>
Module SplashScreenTest

    'The splash reads the entry assembly's information: this test program's own title, version and copyright.
    Function Main() As Integer
        Dim splash As New TipCalculator.SplashScreen1()
        splash.Show()
        Dim expected As New Dictionary(Of String, String) From {
            {"ApplicationTitle", "Splash Test Title"},
            {"Version", "Version 2.05"},
            {"Copyright", "Splash Test Copyright"}}
        Dim failed = 0
        For Each label In expected
            ' Find searches nested controls too; indexing the first match throws if no control has
            ' that name.
            Dim shown = splash.Controls.Find(label.Key, True)(0).Text
            If shown <> label.Value Then
                Console.WriteLine(label.Key & ": expected """ & label.Value & """, shown """ & shown & """")
                failed = 1
            End If
        Next
        splash.Close()
        ' Failed is only 0 or 1, so the whole check counts as a single pass or fail, however many
        ' labels differ.
        Console.WriteLine((1 - failed) & " passed, " & failed & " failed")
        Return failed
    End Function

End Module
