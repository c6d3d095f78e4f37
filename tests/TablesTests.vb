Public Class TablesTests
    ''' <summary>The names in column 2 of the grid's data rows.</summary>
    Private Shared Function Names(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(2).Value)).ToArray()
    End Function

    ''' <summary>Clicks the "Supprimer" button of a row, as the mouse does.</summary>
    Private Shared Sub ClickSupprimer(grid As DataGridView, row As Integer)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return DirectCast(parent.Controls.Find(name, True).Single(), T)
    End Function

    <Theory>
    <InlineData(1, "Kumite.json", "Button126", "Button127", True)>
    <InlineData(2, "Kata.json", "Button126", "Button127", False)>
    <InlineData(3, "KataAvance.json", "Button130", "Button131", True)>
    Public Sub TableCopiesDeletesSavesAndLoadsKumiteRows(grid As Integer, file As String, save As String, load As String, leftHalf As Boolean)
        Ui.Run(Sub()
                   Dim k = Ui.ShowKumite()
                   Dim source = Find(Of DataGridView)(k, "DataGridView" & grid)
                   Dim instances As IList = {k.form15Instances, k.form16Instances, k.form17Instances}(grid - 1)
                   source.Rows.Add(Nothing, "1", "Alice")
                   source.Rows.Add(Nothing, "2", "Bob")
                   Find(Of Button)(k, "Button" & (5 + grid)).PerformClick()
                   Dim table = DirectCast(instances(0), Form)
                   Dim copy = Find(Of DataGridView)(table, "DataGridView" & grid)
                   Assert.Equal({"Alice", "Bob"}, Names(copy))

                   ClickSupprimer(copy, 0)
                   Assert.Equal({"Bob"}, Names(copy))
                   Assert.Equal({"Bob"}, Names(source))

                   Dim saved = Path.Combine(Application.StartupPath, file)
                   Try
                       Find(Of Button)(table, save).PerformClick()
                       source.Rows.Clear()
                       Find(Of Button)(table, load).PerformClick()
                       Assert.Equal({"Bob"}, Names(source))
                       Assert.Equal({"Bob"}, Names(copy))
                       Assert.Equal("2", source.Rows(0).Cells(1).Value)
                   Finally
                       IO.File.Delete(saved)
                   End Try

                   Find(Of Button)(table, "Button1").PerformClick()
                   Dim half = DirectCast(instances(1), Form)
                   Dim area = Screen.FromControl(k).WorkingArea
                   Assert.Equal(If(leftHalf, area.Left, area.Left + area.Width \ 2), half.Left)
                   Assert.Equal(area.Width \ 2, half.Width)
                   Assert.Equal({"Bob"}, Names(Find(Of DataGridView)(half, "DataGridView" & grid)))
                   half.Close()
                   Assert.Equal(1, instances.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChargerWithoutAFileLeavesTheGrid()
        Ui.Run(Sub()
                   Dim k = Ui.ShowKumite()
                   IO.File.Delete(Path.Combine(Application.StartupPath, "Kata.json"))
                   k.DataGridView2.Rows.Add(Nothing, "1", "Chloe")
                   k.Button129.PerformClick()
                   Assert.Equal({"Chloe"}, Names(k.DataGridView2))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletingARowThatIsNotThereChangesNothing()
        Ui.Run(Sub()
                   Dim k = Ui.ShowKumite()
                   k.DataGridView2.Rows.Add(Nothing, "1", "Chloe")
                   k.DataGridView3.Rows.Add(Nothing, "1", "Emma")
                   For Each index In {-1, 1, 5}
                       k.DeleteRowFromOriginal2(index)
                       k.DeleteRowFromOriginal3(index)
                   Next
                   Assert.Equal({"Chloe"}, Names(k.DataGridView2))
                   Assert.Equal({"Emma"}, Names(k.DataGridView3))
               End Sub)
    End Sub
End Class
