''' <summary>
''' xUnit tests exercise UserControl1, sometimes through IGrid and sometimes directly, and check
''' results on the inner DataGridView that GridOf pulls out of the control. They pin down the
''' contract: five columns headed A to E and sized to their contents, text round-tripping, Nothing
''' for unset cells, ArgumentOutOfRangeException at row 10 or column 5, exact-name colours, and bold
''' toggling in the grid's own font.
''' </summary>
Public Class UserControl1Tests

    ''' <summary>
    ''' Finds the child by its Name key, so renaming the inner grid from DataGridView1 breaks every
    ''' test that uses this helper.
    ''' </summary>
    Private Shared Function GridOf(ByVal control As UserControl1) As DataGridView
        Return CType(control.Controls("DataGridView1"), DataGridView)
    End Function

    <Fact>
    Public Sub HostedInAFormItShowsColumnsAToESizedToTheirCells()
        Dim control As New UserControl1()
        Using form As New Form()
            form.Controls.Add(control)
            control.SetCell(0, 0, "a much longer text than the headers")
            form.Show()
            ' Pumps pending messages so the shown form lays out and sizes its columns before the
            ' assertions read Visible and Width.
            Application.DoEvents()
            Dim grid As DataGridView = GridOf(control)
            Assert.True(grid.Visible)
            Assert.Equal({"A", "B", "C", "D", "E"}, grid.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
            ' Only column A holds the long text, so it must be wider than column B, which holds
            ' nothing but its header.
            Assert.True(grid.Columns(0).Width > grid.Columns(1).Width)
        End Using
    End Sub

    <Fact>
    Public Sub SetCellThenGetCellReadsTheTextBackInTheNinthRowAndColumnE()
        Dim grid As IGrid = New UserControl1()
        grid.SetCell(8, 4, "hello")
        Assert.Equal("hello", grid.GetCell(8, 4))
    End Sub

    <Fact>
    Public Sub GetCellOfACellNeverSetReadsNothing()
        Dim grid As IGrid = New UserControl1()
        Assert.Null(grid.GetCell(0, 0))
    End Sub

    <Theory>
    <InlineData(10, 0)>
    <InlineData(0, 5)>
    Public Sub AnIndexOutsideTheGridThrows(ByVal row As Int32, ByVal col As Int32)
        Dim grid As IGrid = New UserControl1()
        ' ThrowsAny also passes when a subclass of ArgumentOutOfRangeException is thrown.
        Assert.ThrowsAny(Of ArgumentOutOfRangeException)(Sub() grid.SetCell(row, col, "x"))
        Assert.ThrowsAny(Of ArgumentOutOfRangeException)(Sub() grid.GetCell(row, col))
    End Sub

    <Theory>
    <InlineData("Red")>
    <InlineData("Green")>
    <InlineData("Blue")>
    Public Sub SetCellBackgroundColorPaintsTheNamedColour(ByVal name As String)
        Dim control As New UserControl1()
        control.SetCellBackgroundColor(1, 2, name)
        Assert.Equal(Color.FromName(name), GridOf(control).Rows(1).Cells(2).Style.BackColor)
    End Sub

    <Fact>
    Public Sub SetCellBackgroundColorPaintsAnyOtherNameWhite()
        Dim control As New UserControl1()
        control.SetCellBackgroundColor(1, 2, "Red")
        ' The name match is case-sensitive: "red" is not one of the three known names, so the
        ' cell's earlier Red is replaced by White.
        control.SetCellBackgroundColor(1, 2, "red")
        Assert.Equal(Color.White, GridOf(control).Rows(1).Cells(2).Style.BackColor)
    End Sub

    <Fact>
    Public Sub SetCellFontBoldMakesTheCellBoldThenRegularInTheGridsFont()
        Dim control As New UserControl1()
        Dim grid As DataGridView = GridOf(control)
        control.SetCellFontBold(3, 1, True)
        Assert.True(grid.Rows(3).Cells(1).Style.Font.Bold)
        control.SetCellFontBold(3, 1, False)
        Dim font As Font = grid.Rows(3).Cells(1).Style.Font
        Assert.False(font.Bold)
        ' Turning bold off must keep the grid's font family and size, not just clear the Bold
        ' flag.
        Assert.Equal(grid.Font.Name, font.Name)
        Assert.Equal(grid.Font.Size, font.Size)
    End Sub
End Class
