' A host program: puts the grid control in a form and drives it through IGrid.
Module Program
    Sub Main()
        Dim control As New GridActiveX.UserControl1()
        ' Assigning to IGrid compiles only because UserControl1 implements it, so every call below
        ' goes through the interface rather than the control's own members.
        Dim grid As GridActiveX.IGrid = control
        grid.SetCell(0, 0, "Name")
        grid.SetCell(0, 1, "Score")
        grid.SetCell(1, 0, "Ada")
        grid.SetCell(1, 1, "97")
        grid.SetCell(2, 0, "Grace")
        grid.SetCell(2, 1, "88")
        grid.SetCellFontBold(0, 0, True)
        grid.SetCellFontBold(0, 1, True)
        grid.SetCellBackgroundColor(1, 0, "Blue")
        grid.SetCellBackgroundColor(1, 1, "Green")
        grid.SetCellBackgroundColor(2, 1, "Red")
        ' Each pair is row then column; cell (3, 3) is never set, so it shows what GetCell returns
        ' for an empty cell.
        For Each cell As Int32() In {New Int32() {0, 0}, New Int32() {1, 1}, New Int32() {2, 0}, New Int32() {3, 3}}
            ' If(…, "Nothing") prints the word when GetCell returns Nothing.
            Console.WriteLine("GetCell(" & cell(0) & ", " & cell(1) & ") = " & If(grid.GetCell(cell(0), cell(1)), "Nothing"))
        Next

        Dim form As New Form()
        form.Text = "GridActiveX example"
        form.AutoSize = True
        form.Controls.Add(control)
        ' Application.Run blocks until the form is closed.
        Application.Run(form)
    End Sub
End Module
