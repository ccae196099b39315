''' <summary>
''' Starts the program through its entry point and checks Form1's title, its seven top menus and its
''' 16 by 16 icon. It also checks the Form2 dialog that shows and sets Form1's polling interval, and
''' that About shows Form3.
''' </summary>
Public Class ProgramTests
    Inherits FormTest

    <Fact>
    Sub StartMakesForm1WithTitleMenusAndIcon()
        Dim form = StartProgram()
        Assert.Equal("PELVELIN: Nastavování/čtení kmitočtů na CI-V", form.Text)
        Dim menus = form.MainMenuStrip.Items.Cast(Of ToolStripItem)()
        Assert.Equal({"COM port", "Operace", "Poll_Test", "Mode", "Step", "Band", "O programu"}, menus.Select(Function(item) item.Text))
        Assert.All(menus, Sub(item) Assert.Equal(ToolStripItemPlacement.Main, item.Placement))
        Assert.Equal(New Drawing.Size(16, 16), form.Icon.Size)
    End Sub

    <Fact>
    Sub Form2SetsThePollingInterval()
        Dim form = StartProgram()
        form.NastaveníIntervaluToolStripMenuItem.PerformClick()
        Dim window = Application.OpenForms.OfType(Of Form2)().Single()
        ' 300 is the timer's starting interval, read in by Form2's Load; after Button1 writes
        ' 1500, a new Form2 shows 1500, so the value is kept on Form1.Timer1.
        Assert.Equal(300D, window.NumericUpDown1.Value)
        window.NumericUpDown1.Value = 1500
        window.Button1.PerformClick()
        Assert.Equal(1500, form.Timer1.Interval)
        window.Close()
        form.NastaveníIntervaluToolStripMenuItem.PerformClick()
        Assert.Equal(1500D, Application.OpenForms.OfType(Of Form2)().Single().NumericUpDown1.Value)
    End Sub

    <Fact>
    Sub AboutOpensForm3()
        StartProgram().AboutToolStripMenuItem.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of Form3)().Single().Visible)
    End Sub
End Class
