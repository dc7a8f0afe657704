' Stand-in for the suite's report program H1016DK (アプローチ出力), which is not here: it says
' that it ran and exits.
Module H1016DK
    Sub Main()
        Console.WriteLine("H1016DK: report stand-in ran; the report program is not part of this build.")
    End Sub
End Module
