' Mirrors the rows of the open Kumite form's DataGridView3 and sends user actions back to that
' form. On load it styles the grid, copies Kumite's rows, maps columns to property names and fixes
' column widths. UpdateFromDataGrid lets a caller refill the grid later from any grid. Deleting a
' row removes the same index in both grids, so the two grids must keep the same row order. The
' buttons click Kumite's matching buttons or open another Form17 through Kumite.
Imports System.Data.OleDb
Imports Newtonsoft.Json

Public Class Form17

    Public Sub UpdateFromDataGrid(source As DataGridView)
        ' ResumeLayout sits in Finally so layout resumes even if adding a row throws.
        DataGridView3.SuspendLayout()
        Try
            DataGridView3.Rows.Clear()

            For Each sourceRow As DataGridViewRow In source.Rows
                ' The placeholder row for user input holds no data and is skipped.
                If Not sourceRow.IsNewRow Then
                    ' Copy cell values to avoid clone alignment issues
                    Dim values(sourceRow.Cells.Count - 1) As Object
                    For i As Integer = 0 To sourceRow.Cells.Count - 1
                        values(i) = sourceRow.Cells(i).Value
                    Next
                    DataGridView3.Rows.Add(values)  ' Add values to new row
                End If
            Next
        Finally
            DataGridView3.ResumeLayout()
        End Try
    End Sub

    Private Sub DataGridView3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        ' Column 0 works as a delete button; RowIndex -1 is the header row and is ignored.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            ' Remove the row from this grid
            DataGridView3.Rows.RemoveAt(e.RowIndex)
            ' Remove the corresponding row from the original DataGridView
            Dim form As Kumite = TryCast(Application.OpenForms("Kumite"), Kumite)
            If form IsNot Nothing Then
                ' Kumite gets the same index after the local removal, which only stays correct
                ' while both grids list rows in the same order. If Kumite is closed, only this
                ' grid loses the row.
                form.DeleteRowFromOriginal3(e.RowIndex)
            End If
        End If
    End Sub

    Private Sub Form17_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' With no placeholder row, row indexes here line up with Kumite's data rows.
        DataGridView3.AllowUserToAddRows = False

        ' ===== Formatting DataGridView3 =====
        With DataGridView3
            .RowHeadersVisible = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            .DefaultCellStyle.Font = New Font("Segoe UI", 8)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 8, FontStyle.Bold)
            .ScrollBars = ScrollBars.Both
        End With

        DataGridView3.AllowUserToAddRows = False

        ' ===== Only use DataGridView3 from Kumite =====
        Dim frm As Kumite = TryCast(Application.OpenForms("Kumite"), Kumite)

        If frm IsNot Nothing Then
            ' Copy rows from Kumite DataGridView3 (NOT Form17’s)
            DataGridView3.Rows.Clear()

            For Each row As DataGridViewRow In frm.DataGridView3.Rows
                ' Skip any new placeholder row
                If Not row.IsNewRow Then
                    ' Clone copies the row's settings but not its cell values, so the loop below
                    ' copies each value.
                    Dim newRow As DataGridViewRow = CType(row.Clone(), DataGridViewRow)
                    For i As Integer = 0 To row.Cells.Count - 1
                        newRow.Cells(i).Value = row.Cells(i).Value
                    Next
                    DataGridView3.Rows.Add(newRow)
                End If
            Next
        End If

        ' ===== Bind columns to their DataPropertyNames =====
        With DataGridView3
            ' Keeps the designer's columns. The DataPropertyName values only take effect if a
            ' DataSource is assigned later; rows already added are unaffected.
            .AutoGenerateColumns = False

            .Columns("DataGridViewTextBoxColumn1").DataPropertyName = "Tat1Data"
            .Columns("DataGridViewTextBoxColumn2").DataPropertyName = "NG1Data"
            .Columns("DataGridViewTextBoxColumn3").DataPropertyName = "PAG1Data"
            .Columns("DataGridViewTextBoxColumn4").DataPropertyName = "PTG1Data"
            .Columns("DataGridViewTextBoxColumn6").DataPropertyName = "TPG1Data"
            .Columns("DataGridViewTextBoxColumn5").DataPropertyName = "NKG1Data"
            .Columns("DataGridViewTextBoxColumn7").DataPropertyName = "NA1Data"

            .Columns("Column20").DataPropertyName = "PAA1Data"
            .Columns("Column21").DataPropertyName = "PTA1Data"
            .Columns("Column22").DataPropertyName = "TPA1Data"
            .Columns("Column23").DataPropertyName = "NKA1Data"

            .Columns("DataGridViewTextBoxColumn8").DataPropertyName = "Cat1Data"
        End With

        ApplyColumnWidths()
    End Sub

    Private Sub ApplyColumnWidths()
        ' Safeguard: Don't run if columns not initialized yet
        If DataGridView3.Columns.Count = 0 Then Exit Sub

        ' Temporarily disable AutoSize modes, since you set them to None
        DataGridView3.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None

        For Each col As DataGridViewColumn In DataGridView3.Columns
            ' A column AutoSizeMode other than None would override the Width values set below.
            col.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        Next

        ' Your defined widths
        Dim columnWidths As New Dictionary(Of String, Integer) From {
        {"DataGridViewTextBoxColumn1", 50},
        {"DataGridViewTextBoxColumn2", 150},
        {"DataGridViewTextBoxColumn3", 70},
        {"DataGridViewTextBoxColumn4", 70},
        {"DataGridViewTextBoxColumn6", 70},
        {"DataGridViewTextBoxColumn5", 80},
        {"DataGridViewTextBoxColumn7", 150},
        {"Column20", 70},
        {"Column21", 70},
        {"Column22", 70},
        {"Column23", 70},
        {"DataGridViewTextBoxColumn8", 120}
    }

        ' Apply widths safely
        For Each kvp As KeyValuePair(Of String, Integer) In columnWidths
            ' Names that are not in the grid are skipped instead of throwing.
            If DataGridView3.Columns.Contains(kvp.Key) Then
                DataGridView3.Columns(kvp.Key).Width = kvp.Value
            End If
        Next

        DataGridView3.ScrollBars = ScrollBars.Both
    End Sub

    Private Sub Form17_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Setting Clip to Nothing frees the cursor from any clip rectangle.
        Cursor.Clip = Nothing ' unlocks mouse so user can leave the form
    End Sub

    Private Sub Button130_Click(sender As Object, e As EventArgs) Handles Button130.Click
        ' If several Kumite forms are open, only the first one gets the click.
        If Application.OpenForms.OfType(Of Kumite)().Any() Then
            Dim kumite = Application.OpenForms.OfType(Of Kumite)().First()
            kumite.Button130.PerformClick()
        End If
    End Sub

    Private Sub Button131_Click(sender As Object, e As EventArgs) Handles Button131.Click
        If Application.OpenForms.OfType(Of Kumite)().Any() Then
            Dim kumite = Application.OpenForms.OfType(Of Kumite)().First()
            kumite.Button131.PerformClick()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Looks the form up by its Name "Kumite", unlike the button handlers above, which search
        ' by type.
        Dim kumite As Kumite = TryCast(Application.OpenForms("Kumite"), Kumite)
        If kumite IsNot Nothing Then
            ' A new Form17 is opened through Kumite and passed Kumite's form17Instances
            ' collection.
            kumite.ShowHalfScreenForm(New Form17(), kumite.form17Instances, True)
        End If
    End Sub

End Class
