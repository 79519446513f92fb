''' <summary>
''' The rules that the main window's results rest on: load units, what an unlisted unit or an
''' empty entry leaves and the shorter stock lengths.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub EachLoadUnitConvertsToNewtons()
        Dim form = Enter("10-080", "1000", "mm")
        form.CLoad.Text = "10"
        form.CLoadUOM.Text = "kg"
        Near(98.0665, CDbl(form.CLoadN.Text), 0.000001)
        form.CLoadUOM.Text = "lb"
        Near(44.48222, CDbl(form.CLoadN.Text), 0.000001)
        form.ULoad.Text = "10"
        form.ULoadUOM.Text = "kg/m"
        Near(0.0980665, CDbl(form.ULoadtoN.Text), 0.000001)
        Near(98.0665, CDbl(form.ULoadNm.Text), 0.000001)
        form.ULoadUOM.Text = "lb/ft"
        Near(10 * 4.448222 / 304.8, CDbl(form.ULoadtoN.Text), 0.000001)
    End Sub

    <Fact>
    Public Sub AnUnlistedUnitOrAnEmptyEntryKeepsTheLastConvertedValue()
        Dim form = Enter("10-080", "1000", "mm")
        form.CLoad.Text = "5000"
        form.CLoadUOM.Text = "N"
        form.ULoad.Text = "1000"
        form.ULoadUOM.Text = "N/m"

        form.ProUOM.Text = "yard"
        form.ProLength.Text = "2000"
        Assert.Equal("1000", form.LengthProm.Text)
        form.ProLength.Text = ""
        Assert.Equal("1000", form.LengthProm.Text)

        form.ULoadUOM.Text = "oz/ft"
        form.ULoad.Text = "2000"
        Assert.Equal("1", form.ULoadtoN.Text)
        form.ULoad.Text = ""
        Assert.Equal("1", form.ULoadtoN.Text)

        form.CLoadUOM.Text = "oz"
        form.CLoad.Text = "6000"
        Assert.Equal("5000", form.CLoadN.Text)
        form.CLoad.Text = ""
        Assert.Equal("5000", form.CLoadN.Text)
    End Sub

    <Fact>
    Public Sub ShorterStockLengthsAreCheckedOnlyOnceALoadUnitIsChosen()
        Dim form As DeflectionCalc = Nothing
        Assert.Empty(MessagesDuring(Sub() form = Enter("12-040", "4500", "mm")))
        Assert.Equal("4500", form.ProLength.Text)
        Assert.Equal({"Length exceeds maximum. 4000mm, 4m, 157.5in, 13.1ft Maximum"}, MessagesDuring(Sub() form.CLoadUOM.Text = "N"))
        Assert.Equal("0", form.ProLength.Text)

        form = Enter("10-036", "3000", "mm")
        Assert.Empty(MessagesDuring(Sub() form.CLoadUOM.Text = "N"))
        Assert.Equal({"Length exceeds maximum. 3000mm, 3m, 118in, 9.8ft Maximum"}, MessagesDuring(Sub() form.ProLength.Text = "3001"))
        Assert.Equal("0", form.ProLength.Text)
    End Sub

End Class
