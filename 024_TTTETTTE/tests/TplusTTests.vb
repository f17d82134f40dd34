Imports Xunit

Public Class TplusTTests

    ' The form as it opens, after the first tick of Timer3000 has laid out the run of lbTel1 ("11-").
    Private Function Begin() As T_T__TE_T__T_TE.TplusT
        Dim form = Open(Of T_T__TE_T__T_TE.TplusT)()
        Tick(form.Timer3000)
        Return form
    End Function

    ' Clicks each tile in turn, each followed by the ticks that the program gives it.
    Private Sub Speel(form As T_T__TE_T__T_TE.TplusT, ParamArray tegels As Integer())
        For Each n In tegels
            Click(form.Controls("lb" & n))
            Tick(form.Timer100)
            Tick(form.Timer3000)
        Next
    End Sub

    <Fact>
    Public Sub TheWindowOpensWithTheTilesAndTheFirstSum()
        Dim form = Begin()
        Assert.Equal("1 + 2", form.lb1.Text)
        Assert.Equal("4 + 6", form.lb16.Text)
        Assert.Equal("10 + 20", form.lb1a.Text)
        Assert.Equal("", form.lb2a.Text)
        Assert.False(form.Timer3000.Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongTileShowsTheWrongMarkRightTileThePraiseAndTheNextSum()
        Dim form = Begin()
        Click(form.lb2)
        Tick(form.Timer100)
        Assert.Equal("11-", form.lbTel1.Text)
        Assert.True(form.fout1.Visible)
        Assert.False(form.goed1.Visible)
        Assert.Equal("", form.lb2a.Text)
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.Equal("12", form.lbTel1.Text)
        Assert.False(form.fout1.Visible)
        Assert.True(form.goed1.Visible)
        Assert.True(form.raad1.Visible)
        Assert.True(form.Timer3000.Enabled)
        Tick(form.Timer3000)
        Assert.Equal("20 + 30", form.lb2a.Text)
        Assert.Equal("10 + 20", form.lb1a.Text)
        Assert.False(form.goed1.Visible)
        Assert.False(form.raad1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub TheTenSumsOfTheRunAreAnsweredByTheirTiles()
        Dim form = Begin()
        Speel(form, 1, 3, 7, 14, 5, 11, 2, 4, 15)
        Assert.Equal("20", form.lbTel1.Text)
        Assert.Equal("40 + 50", form.lb9a.Text)
        Assert.Equal("20 + 80", form.lb10a.Text)
        Click(form.lb8)
        Tick(form.Timer100)
        Assert.Equal("21", form.lbTel1.Text)
        Assert.True(form.goed3.Visible)
        Assert.True(form.raad3.Visible)
        Tick(form.Timer3000)
        Assert.False(form.goed3.Visible)
        Assert.False(form.fout1.Visible)
        form.Close()
    End Sub

    ' The run of lbTel5, with plain numbers on the tiles; its counter is set as the start of a run sets it.
    <Fact>
    Public Sub TheRunOfLbTel5ShowsNumberTilesAndItsTenSums()
        Dim form = Open(Of T_T__TE_T__T_TE.TplusT)()
        form.lbTel1.Text = "0"
        form.lbTel5.Text = "11-"
        Tick(form.Timer3000)
        Assert.Equal("56", form.lb1.Text)
        Assert.Equal("100", form.lb16.Text)
        Assert.Equal("30 + 50", form.lb1a.Text)
        Speel(form, 14, 6, 2, 15, 7, 5, 8, 13, 3, 16)
        Assert.Equal("21", form.lbTel5.Text)
        Assert.Equal("40 + 60", form.lb10a.Text)
        Assert.False(form.fout1.Visible)
        form.Close()
    End Sub

    ' A digit key fills the tens box and then, on the marked step, the units box; a key that no
    ' counter waits for shows the wrong marks and changes nothing.
    <Fact>
    Public Sub DigitKeysFillTensThenUnitsAndAWrongKeyShowsTheWrongMarks()
        Dim form = Begin()
        Click(form.Klik7)
        Tick(form.Timer100)
        Assert.True(form.fout1a.Visible)
        Assert.True(form.fout1b.Visible)
        Assert.True(form.fout1c.Visible)
        Assert.Equal("", form.tien.Text)
        form.lbTel7.Text = "5"
        Click(form.Klik7)
        Assert.Equal("5-", form.lbTel7.Text)
        Assert.Equal("7", form.tien.Text)
        Assert.True(form.goed1c.Visible)
        Tick(form.Timer100)
        Assert.False(form.fout1c.Visible)
        Click(form.Klik9)
        Tick(form.Timer100)
        Assert.Equal("5-", form.lbTel7.Text)
        Assert.Equal("", form.een.Text)
        Click(form.Klik7)
        Assert.Equal("6", form.lbTel7.Text)
        Assert.Equal("7", form.een.Text)
        Assert.True(form.goed2c.Visible)
        form.Close()
    End Sub

End Class
