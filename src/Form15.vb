''' <summary>
''' Shows a copy of the match rows held by the open Kumite form in a fixed-layout grid and keeps the
''' two grids linked. On load it maps columns to data property names, copies every real Kumite row
''' cell by cell in column order, then sets fixed column widths. UpdateFromDataGrid lets a caller
''' refresh the copy the same way from any grid. Because rows are copied by position, a row index
''' here matches the same index in Kumite's grid, and the delete handler relies on this when it
''' removes a row from both. Two buttons relay their clicks to same-named buttons on Kumite, and a
''' third asks Kumite to show another instance of this form.
''' </summary>
Public Class Form15
    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.AllowUserToAddRows = False

        ' --- Respecter ta largeur DataGridView1.Width = 2250 ; Height = 430 ---
        DataGridView1.RowHeadersVisible = False
        ' Automatic sizing is turned off so the widths and heights set later are not recalculated
        ' by the grid.
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None

        ' Polices des cellules et des en-têtes
        DataGridView1.DefaultCellStyle.Font = New Font("Segoe UI", 8)
        DataGridView1.ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 8, FontStyle.Bold)

        ' Barres de défilement si besoin
        DataGridView1.ScrollBars = ScrollBars.Both

        ' Charger les données depuis Kumite
            With DataGridView1
                ' With AutoGenerateColumns off, the designer columns are the only columns. Each
                ' DataPropertyName names the field that column would read if the grid were bound
                ' to a data source.
                .AutoGenerateColumns = False
                .Columns("Column2").DataPropertyName = "LabelData"
                .Columns("Column3").DataPropertyName = "TextboxData"
                .Columns("Column25").DataPropertyName = "IpponRData"
                .Columns("Column26").DataPropertyName = "WazaariRData"
                .Columns("Column27").DataPropertyName = "YokoRData"
                .Columns("Column4").DataPropertyName = "PointageData"
                .Columns("Column5").DataPropertyName = "Result11"
                .Columns("Column6").DataPropertyName = "PenaliteR"
                .Columns("Column7").DataPropertyName = "TextboxBleuData"
                .Columns("Column28").DataPropertyName = "IpponBData"
                .Columns("Column29").DataPropertyName = "WazaariBData"
                .Columns("Column30").DataPropertyName = "YokoBData"
                .Columns("Column8").DataPropertyName = "PointageBData"
                .Columns("Column9").DataPropertyName = "Result12"
                .Columns("Column10").DataPropertyName = "PenaliteB"
                .Columns("Column24").DataPropertyName = "Categorie"
            End With

            ' The look-up is by the form's Name. TryCast gives Nothing when no such form is open,
            ' and then the grid stays empty while widths are still applied.
            Dim mainForm = TryCast(Application.OpenForms("Kumite"), Kumite)
            If mainForm IsNot Nothing Then
                ' The grid is cleared first so it holds only the fresh copy, never rows from an
                ' earlier load.
                DataGridView1.Rows.Clear()

                For i As Integer = 0 To mainForm.DataGridView1.Rows.Count - 1
                    Dim sourceRow As DataGridViewRow = mainForm.DataGridView1.Rows(i)
                    ' Kumite's placeholder row for new entries holds no data, so it is not copied.
                    If Not sourceRow.IsNewRow Then
                        ' An upper bound of Count - 1 gives one slot per cell. Rows.Add fills this
                        ' grid's columns by index, so Kumite's column order must match the order
                        ' here.
                        Dim cellValues(sourceRow.Cells.Count - 1) As Object
                        For j As Integer = 0 To sourceRow.Cells.Count - 1
                            cellValues(j) = sourceRow.Cells(j).Value
                        Next
                        DataGridView1.Rows.Add(cellValues)
                    End If
                Next
            End If
            ' Widths are set after the rows are added, whether or not Kumite was found.
            ApplyColumnWidths()
    End Sub

    Private Sub ApplyColumnWidths()
        ' With no columns there is nothing to size.
        If DataGridView1.Columns.Count = 0 Then Return

        ' Passer en mode manuel
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None

        ' Chaque colonne en mode manuel elle aussi
        For Each col As DataGridViewColumn In DataGridView1.Columns
            ' A column's own AutoSizeMode can override the grid-wide setting, so each one is reset
            ' to keep its fixed Width.
            col.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        Next

        ' Largeurs fixes des colonnes
        Dim widthDict As New Dictionary(Of String, Integer) From {
        {"Column2", 50},  'Tatami
        {"Column3", 150},  'Nom Gagnant(e)
        {"Column25", 40},  'Ippon
        {"Column26", 60},  'Waza-ari
        {"Column27", 40},  'Yoko
        {"Column4", 80},  'Pointage Gagnant(e)
        {"Column5", 100},  'Senshu Gagnant(e)
        {"Column6", 70},  'Pénalité Gagnant(e)
        {"Column7", 150},  'Nom Adversaire
        {"Column28", 40},  'Ippon
        {"Column29", 60},  'Waza-ari
        {"Column30", 40},  'Yoko
        {"Column8", 80},   'Pointage Adversaire
        {"Column9", 100},  'Senshu Adversaire
        {"Column10", 70},  'Pénalité Adversaire
        {"Column24", 120}   'Catégorie
    }

        ' The listed widths add up to 1250 pixels. Columns missing from the dictionary keep their
        ' designer width.
        For Each kvp In widthDict
            ' Keys are spelled as the designer names the columns, since the look-up may be
            ' case-sensitive. The Contains test skips a key with no matching column instead of
            ' failing on it.
            If DataGridView1.Columns.Contains(kvp.Key) Then
                DataGridView1.Columns(kvp.Key).Width = kvp.Value
            End If
        Next

        ' Barres de défilement si nécessaire
        DataGridView1.ScrollBars = ScrollBars.Both

    End Sub


    ''' <summary>
    ''' Sums all column widths and writes one debug line per column. It then shows the total beside
    ''' the grid's client width in a message box, so the two can be compared.
    ''' </summary>
    Private Sub DebugColumnWidths()
        Dim total As Integer = 0
        For Each col As DataGridViewColumn In DataGridView1.Columns
            total += col.Width
            Debug.WriteLine(String.Format("Col {0} width={1}", col.Name, col.Width))
        Next
        Debug.WriteLine(String.Format("Total columns width={0}, clientW={1}", total, DataGridView1.ClientSize.Width))
        MessageBox.Show(String.Format("Total={0} clientW={1}", total, DataGridView1.ClientSize.Width))
    End Sub


    Public Sub UpdateFromDataGrid(source As DataGridView)
        ' Synchronise le contenu de source
        DataGridView1.SuspendLayout()
        ' Try/Finally makes ResumeLayout run even if Rows.Add throws partway, which would leave
        ' the grid cleared or only partly filled.
        Try
            DataGridView1.Rows.Clear()

            ' Same copy as in Load, but from whatever grid the caller passes; the same
            ' column-order rule applies.
            For Each srcRow As DataGridViewRow In source.Rows
                If Not srcRow.IsNewRow Then
                    Dim values(srcRow.Cells.Count - 1) As Object
                    For i As Integer = 0 To srcRow.Cells.Count - 1
                        values(i) = srcRow.Cells(i).Value
                    Next
                    DataGridView1.Rows.Add(values)
                End If
            Next
        Finally
            DataGridView1.ResumeLayout()
        End Try
    End Sub



    Private Sub Form15_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Rectangle.Empty lifts any confinement of the mouse pointer so it can move over the whole
        ' screen again.
        Cursor.Clip = Rectangle.Empty
        DataGridView1.AllowUserToAddRows = False

        ' Respecter ton DataGridView1.Width/Height (2250 x 430)
        DataGridView1.RowHeadersVisible = False

        ' Polices des cellules et des en-têtes
        DataGridView1.DefaultCellStyle.Font = New Font("Segoe UI", 8)
        DataGridView1.ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 8, FontStyle.Bold)

        ' Pas de retour à la ligne, hauteur de ligne fixe
        DataGridView1.DefaultCellStyle.WrapMode = DataGridViewTriState.False
        DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        ' RowTemplate height applies only to rows created after this point, such as those added by
        ' UpdateFromDataGrid. Rows copied during Load already exist.
        DataGridView1.RowTemplate.Height = 22
    End Sub

    ''' <summary>
    ''' Sizes each column to the wider of its header and its longest cell text, clamped to a range.
    ''' It then fills the client width if everything fits, or keeps the measured widths with
    ''' scrolling if not.
    ''' </summary>
    Private Sub ForceColumnsSizing()
        If DataGridView1.Columns.Count = 0 Then Return
        DataGridView1.SuspendLayout()
        Try
            ' 1) Réinitialiser
            DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            For Each col As DataGridViewColumn In DataGridView1.Columns
                col.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            Next

            ' 2) Scrollbars
            DataGridView1.ScrollBars = ScrollBars.Both
            DataGridView1.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.False
            DataGridView1.DefaultCellStyle.WrapMode = DataGridViewTriState.False

            ' 3) Mesurer avec petites marges
            Const PAD_X As Integer = 20
            Const MIN_W As Integer = 50
            Const MAX_W As Integer = 400

            Dim totalWidth As Integer = 0
            For Each col As DataGridViewColumn In DataGridView1.Columns
                ' Measurement starts from the header text in the bold header font, so a column is
                ' never narrower than its title plus padding, within the clamp.
                Dim w As Integer = TextRenderer.MeasureText(col.HeaderText, DataGridView1.ColumnHeadersDefaultCellStyle.Font).Width
                For Each row As DataGridViewRow In DataGridView1.Rows
                    If Not row.IsNewRow Then
                        ' If() turns a Nothing value into empty text, so ToString is never called
                        ' on Nothing.
                        Dim txt As String = If(row.Cells(col.Index).Value, "").ToString()
                        Dim ww As Integer = TextRenderer.MeasureText(txt, DataGridView1.DefaultCellStyle.Font).Width
                        If ww > w Then w = ww
                    End If
                Next
                ' Example: longest text 390 gives 390 + 20 = 410, clamped to 400. A nearly empty
                ' column measuring 10 gives 30, raised to 50.
                Dim finalW As Integer = Math.Max(MIN_W, Math.Min(MAX_W, w + PAD_X))
                col.Width = finalW
                totalWidth += finalW
            Next

            ' 4) Décider du mode selon largeur dispo
            Dim available As Integer = Math.Max(100, DataGridView1.ClientSize.Width - SystemInformation.VerticalScrollBarWidth - 2)
            ' If the measured total fits, Fill mode stretches the columns across the width.
            ' Otherwise the measured widths stay and the grid scrolls horizontally.
            If totalWidth <= available Then
                DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                For Each col As DataGridViewColumn In DataGridView1.Columns
                    col.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Next
            Else
                DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
                DataGridView1.ScrollBars = ScrollBars.Both
            End If
        Finally
            DataGridView1.ResumeLayout()
        End Try
    End Sub


    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Only clicks on the content of the first column count. RowIndex >= 0 excludes the header
        ' row, which reports -1.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then

            ' Supprimer la ligne du DataGridView1
            DataGridView1.Rows.RemoveAt(e.RowIndex)

            ' Trouver l'instance de Kumite ouverte pour synchroniser
            Dim kumiteInstance = TryCast(Application.OpenForms("Kumite"), Kumite)
            If kumiteInstance IsNot Nothing Then
                ' The same index is removed from Kumite's grid because rows were copied in order.
                ' The bounds check stops RemoveAt from throwing when Kumite holds fewer rows.
                If e.RowIndex < kumiteInstance.DataGridView1.Rows.Count Then
                    kumiteInstance.DataGridView1.Rows.RemoveAt(e.RowIndex)
                End If
            End If
        End If
    End Sub

    Private Sub DataGridView1_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles DataGridView1.UserDeletingRow

    End Sub

    Private Sub Button126_Click(sender As Object, e As EventArgs) Handles Button126.Click
        ' This looks Kumite up by type, not by Name as elsewhere. First() is used, so only the
        ' first open Kumite receives the click.
        If Application.OpenForms.OfType(Of Kumite).Any() Then
            Dim kumiteInstance As Kumite = Application.OpenForms.OfType(Of Kumite).First()
            ' PerformClick raises that button's Click event, so Kumite runs its own handler for
            ' the action.
            kumiteInstance.Button126.PerformClick()
        End If
    End Sub

    Private Sub Button127_Click(sender As Object, e As EventArgs) Handles Button127.Click
        If Application.OpenForms.OfType(Of Kumite).Any() Then
            Dim kumiteInstance As Kumite = Application.OpenForms.OfType(Of Kumite).First()
            kumiteInstance.Button127.PerformClick()
        End If
    End Sub

    Private Sub ButtonAddRow_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Afficher ce tableau sur la moitié de l'écran
        Dim kumiteInstance As Kumite = TryCast(Application.OpenForms("Kumite"), Kumite)
        If kumiteInstance IsNot Nothing Then
            ' Each click builds a new Form15, whose Load copies Kumite's rows again. It is passed
            ' to ShowHalfScreenForm along with Kumite's form15Instances and True.
            kumiteInstance.ShowHalfScreenForm(New Form15(), kumiteInstance.form15Instances, True)
        End If
    End Sub
End Class
