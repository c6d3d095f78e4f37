''' <summary>
''' Mirrors the rows of the Kumite form's DataGridView2 into this form's DataGridView2 and sends
''' user actions back to an open Kumite form. Cell values are copied when the form loads or when
''' UpdateFromDataGrid is called. Clicking a first-column cell removes that row here and has Kumite
''' delete the same index, so both grids line up only while their row orders match. Two buttons
''' forward clicks to Kumite buttons, and a third opens another Form16 through Kumite.
''' </summary>
Public Class Form16
    Public Sub UpdateFromDataGrid(source As DataGridView)
        DataGridView2.SuspendLayout()
        Try
            DataGridView2.Rows.Clear()
            For Each sourceRow As DataGridViewRow In source.Rows
                If Not sourceRow.IsNewRow Then
                    ' A VB array bound is the last index, so a row with 3 cells gives slots 0 to
                    ' 2.
                    Dim cellValues(sourceRow.Cells.Count - 1) As Object
                    For i As Integer = 0 To sourceRow.Cells.Count - 1
                        cellValues(i) = sourceRow.Cells(i).Value
                    Next
                    ' Values fill cells by position, so the source column order must match this
                    ' grid's columns.
                    DataGridView2.Rows.Add(cellValues)
                End If
            Next
        Finally
            ' Finally resumes layout even if adding a row throws.
            DataGridView2.ResumeLayout()
        End Try
    End Sub


    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' RowIndex -1 is the header, so header clicks are ignored.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            DataGridView2.Rows.RemoveAt(e.RowIndex)
            Dim kumite = TryCast(Application.OpenForms("Kumite"), Kumite)
            If kumite IsNot Nothing Then
                ' The index was captured in e before removal, so Kumite gets the position the row
                ' had.
                kumite.DeleteRowFromOriginal2(e.RowIndex)
            End If
        End If
    End Sub




    Private Sub Form16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With no placeholder row, every row here is a copied data row and indexes match Kumite's.
        DataGridView2.AllowUserToAddRows = False

        Dim kumite = TryCast(Application.OpenForms("Kumite"), Kumite)

        ' Charger uniquement si une instance existe
        If kumite IsNot Nothing Then
            DataGridView2.Rows.Clear()
            For Each originalRow As DataGridViewRow In kumite.DataGridView2.Rows
                If Not originalRow.IsNewRow Then
                    ' A row can belong to only one grid, so a clone is added instead of the
                    ' original.
                    Dim clonedRow = DirectCast(originalRow.Clone(), DataGridViewRow)
                    For i As Integer = 0 To originalRow.Cells.Count - 1
                        clonedRow.Cells(i).Value = originalRow.Cells(i).Value
                    Next
                    DataGridView2.Rows.Add(clonedRow)
                End If
            Next
        End If




        With DataGridView2
            .AutoGenerateColumns = False
            ' DataPropertyName only matters once a DataSource is bound, so it does not affect the
            ' rows added above.
            .Columns("Column11").DataPropertyName = "TatData"
            .Columns("Column12").DataPropertyName = "NGData"
            .Columns("Column13").DataPropertyName = "NDGData"
            .Columns("Column14").DataPropertyName = "NKGData"
            .Columns("Column15").DataPropertyName = "NAData"
            .Columns("Column16").DataPropertyName = "NDAData"
            .Columns("Column17").DataPropertyName = "NKAData"
            .Columns("Column18").DataPropertyName = "CatData"
        End With


    End Sub

    Private Sub Form16_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Clearing Cursor.Clip lets the pointer move over the whole screen again.
        Cursor.Clip = Nothing
    End Sub

    Private Sub Button126_Click(sender As Object, e As EventArgs) Handles Button126.Click
        ' This lookup matches by type, while the other handlers match by form name.
        Dim instances = Application.OpenForms.OfType(Of Kumite).ToList()
        If instances.Any() Then
            Dim kumite = instances.First()

            kumite.Button128.PerformClick()
        End If
    End Sub

    Private Sub Button127_Click(sender As Object, e As EventArgs) Handles Button127.Click
        Dim instances = Application.OpenForms.OfType(Of Kumite).ToList()
        If instances.Any() Then
            Dim kumite = instances.First()

            kumite.Button129.PerformClick()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim kumite = TryCast(Application.OpenForms("Kumite"), Kumite)

        If kumite IsNot Nothing Then
            ' Appel de la méthode pour la moitié de l'écran
            kumite.ShowHalfScreenForm(New Form16(), kumite.form16Instances, False)
        End If
    End Sub

End Class
