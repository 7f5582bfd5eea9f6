''' <summary>
''' Starts the capture screen without a settings file and checks that it and all six cap panels
''' show, that windir and mydir name the program folder, and that form2obj is a Form2.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub FormOneOpensWithSixPanelsAndSetsTheProgramFolder()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.Start()
                   Assert.True(f.Visible)
                   Dim i As Short
                   For i = 0 To 5
                       Assert.True(f.cap(i).Visible)
                   Next
                   Assert.Equal(Ui.ProgramDir(), windir)
                   Assert.Equal(Ui.ProgramDir() & IO.Path.DirectorySeparatorChar, mydir)
                   Assert.IsType(Of Form2)(form2obj)
               End Sub)
    End Sub
End Class
