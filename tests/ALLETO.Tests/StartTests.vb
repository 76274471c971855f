<Collection("Program")>
Public Class StartTests
    Private ReadOnly program As ProgramFixture

    Public Sub New(ByVal fixture As ProgramFixture)
        program = fixture
    End Sub

    <Fact>
    Public Sub StartOpensMainWindowWithMenus()
        Assert.Contains("GEN2 PC APP", program.Ui(Function() program.Main.Text))
        Assert.True(program.Ui(Function() program.Main.IsMdiContainer))
        Assert.True(program.Ui(Function() program.Main.GraphsToolStripMenuItem.Visible))
    End Sub

    <Fact>
    Public Sub ChildWindowClosesAndOpensAgain()
        program.Ui(Sub() program.Main.Water_LinesToolStripMenuItem.PerformClick())
        Dim first = program.Ui(Function() ALLETO.My.MyProject.Forms.frmWater_Lines)
        Thread.Sleep(1000)
        program.Ui(Sub() first.Close())
        program.Ui(Sub() program.Main.Water_LinesToolStripMenuItem.PerformClick())
        Thread.Sleep(1000)
        Assert.True(program.Ui(Function() first.IsDisposed AndAlso ALLETO.My.MyProject.Forms.frmWater_Lines.Visible))
        program.Ui(Sub() ALLETO.My.MyProject.Forms.frmWater_Lines.Close())
    End Sub
End Class
