''' <summary>
''' Row and column are zero-based indices into the grid, and an index outside the grid makes the row
''' or cell lookup throw.
''' </summary>
Public Interface IGrid
    Sub SetCell(ByVal row As Int32, ByVal col As Int32, ByVal strVal As String)
    Function GetCell(ByVal row As Int32, ByVal col As Int32) As String
    Sub SetCellBackgroundColor(ByVal row As Int32, ByVal col As Int32, ByVal color As String)
    Sub SetCellFontBold(ByVal row As Int32, ByVal col As Int32, ByVal bold As Boolean)
End Interface


Partial Public Class UserControl1
    Implements IGrid
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataGridView1.AutoSize = True
        ' Adds nine empty rows so hosts have cells to address at once; the five designer columns
        ' give column indices 0 to 4.
        Me.DataGridView1.Rows.Add(9)
    End Sub

    Public Sub SetCell(ByVal row As Int32, ByVal col As Int32, ByVal strVal As String) Implements IGrid.SetCell
        Me.DataGridView1.Rows(row).Cells(col).Value = strVal

    End Sub

    Public Function GetCell(ByVal row As Int32, ByVal col As Int32) As String Implements IGrid.GetCell
        ' CStr converts whatever the cell holds, so a cell that was never set returns Nothing
        ' rather than an empty string.
        Return CStr(Me.DataGridView1.Rows(row).Cells(col).Value)
    End Function

    Public Sub SetCellBackgroundColor(ByVal row As Int32, ByVal col As Int32, ByVal color As String) Implements IGrid.SetCellBackgroundColor
        Dim cellColor As System.Drawing.Color = Nothing

        ' Only these three names pick a colour; any other text, including Nothing, paints the cell
        ' white.
        Select Case color
            Case "Red"
                cellColor = System.Drawing.Color.Red
            Case "Green"
                cellColor = System.Drawing.Color.Green
            Case "Blue"
                cellColor = System.Drawing.Color.Blue
            Case Else
                cellColor = System.Drawing.Color.White
        End Select

        Me.DataGridView1.Rows(row).Cells(col).Style.BackColor = cellColor
    End Sub

    Public Sub SetCellFontBold(ByVal row As Int32, ByVal col As Int32, ByVal bold As Boolean) Implements IGrid.SetCellFontBold
        Dim oldFont As System.Drawing.Font = Me.DataGridView1.Rows(row).Cells(col).Style.Font
        If bold Then
            ' Builds a new Font from the grid's current font, so the cell keeps its family and
            ' size but stops following later changes to the grid's font; the regular branch also
            ' sets an explicit font.
            Me.DataGridView1.Rows(row).Cells(col).Style.Font = New System.Drawing.Font(Me.DataGridView1.Font, System.Drawing.FontStyle.Bold)
        Else
            Me.DataGridView1.Rows(row).Cells(col).Style.Font = New System.Drawing.Font(Me.DataGridView1.Font, System.Drawing.FontStyle.Regular)
        End If
        ' The cell no longer uses the font it had, so release it rather than wait for finalization.
        oldFont?.Dispose()
    End Sub

End Class
