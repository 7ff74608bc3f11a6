' Stand-in for the Windows programs bundled with ReanKhmer, the Khmer Unicode installer and the
' Khmer Unicode Typing tutor, which do not run here. The build copies it under both their names;
' it says which of them it stands in for.
Module SupportProgram
    Sub Main()
        Dim name As String = IO.Path.GetFileName(Environment.GetCommandLineArgs()(0))
        Console.Error.WriteLine("support stand-in: " & name)
        MessageBox.Show("Stand-in for the bundled Windows program " & name & ".", name)
    End Sub
End Module
