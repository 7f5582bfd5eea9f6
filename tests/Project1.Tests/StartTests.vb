Public Class StartTests
    <Fact>
    Public Sub FormOneOpensWithSixPanelsAndSetsTheProgramFolder()
        Dim f As Form1 = Form1.DefInstance
        f.Show()
        Application.DoEvents()
        Assert.True(f.Visible)
        Dim i As Short
        For i = 0 To 5
            Assert.True(f.cap(i).Visible)
        Next
        Dim exedir As String = System.IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location)
        Assert.Equal(exedir, windir)
        Assert.Equal(exedir & System.IO.Path.DirectorySeparatorChar, mydir)
        Assert.IsType(Of Form2)(form2obj)
    End Sub
End Class
