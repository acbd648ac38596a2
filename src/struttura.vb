' Lists the languages stored in the struttura table of the program's dati.mdb database and marks
' the current default language in green. The user can make the selected row the default, which
' writes its id into the datidefault row with id 0 and reloads it through caricalingua. The user
' can also open modifystruct to edit or add a language, or delete one. Column 0 of listbox2 holds
' each language id and column 1 its name, and each action reads the row of the current cell.
Imports System.Data.OleDb
Public Class struttura

    Private Sub okp_Click(sender As System.Object, e As System.EventArgs) Handles okp.Click
        ' The current cell's row gives the chosen language, and its id sits in column 0.
        Dim riga As Integer = listbox2.CurrentCell.RowIndex
        Dim sql As String = "update datidefault set lingua =" & CInt(listbox2(0, riga).Value.ToString) & "  where id =0"
        eseguicommad(sql)
        caricalingua(CInt(listbox2(0, riga).Value.ToString))
        MsgBox("Language selected")
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub struttura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        caricagrid()
    End Sub
    Public Sub caricagrid()
        listbox2.Rows.Clear()
        listbox2.ClearSelection()
        Dim comando As OleDbCommand
        Dim connessione As OleDbConnection
        Dim stringaconnessione As String
        Dim path As String = Application.StartupPath
        path &= "\data\dati.mdb"
        Dim reader As OleDbDataReader
        Dim sql As String
        sql = "select  id, lingua from struttura order by lingua"
        stringaconnessione = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & ";Persist Security Info=False"

        'connissione al databse del programma
        connessione = New OleDbConnection(stringaconnessione)
        connessione.Open()
        comando = New OleDbCommand(sql, connessione)
        reader = comando.ExecuteReader
        Do While reader.Read
            AddItem(reader.GetValue(0).ToString, reader.GetValue(1).ToString)
            ' AddItem has just moved the current cell to the new row, so CurrentRow is that row.
            ' It is coloured when its id equals the stored default from leggidefault(1).
            If CInt(reader.GetValue(0)) = leggidefault(1) Then
                listbox2.CurrentRow.DefaultCellStyle.ForeColor = Color.Green
                listbox2.CurrentRow.DefaultCellStyle.SelectionForeColor = Color.Yellow
            End If
        Loop
        reader.Close()
        connessione.Close()
    End Sub
    Private Sub AddItem(ByVal txt As String, ByVal tp As String)
        Dim cell As System.Windows.Forms.DataGridViewCell
        Dim row As System.Windows.Forms.DataGridViewRow = New System.Windows.Forms.DataGridViewRow()
        cell = New System.Windows.Forms.DataGridViewTextBoxCell()
        cell.Value = txt
        row.Cells.Add(cell)

        cell = New System.Windows.Forms.DataGridViewTextBoxCell()
        cell.Value = tp
        row.Cells.Add(cell)
        listbox2.Rows.Add(row)
        ' Making the new row current lets caricagrid style it right after adding it; when loading
        ' ends, the last row stays selected.
        listbox2.CurrentCell = listbox2.Rows(listbox2.RowCount - 1).Cells(1)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim id As String
        Dim riga As Integer = listbox2.CurrentCell.RowIndex
        id = listbox2(0, riga).Value.ToString

        ' modifystruct learns which language to edit from its idlingua text box, which is set
        ' before the dialog opens.
        modifystruct.idlingua.Text = id
        modifystruct.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Try
            modifystruct.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim riga As Integer = listbox2.CurrentCell.RowIndex
        ' Id 0 is the English language, and this button refuses to delete it.
        If CInt(listbox2(0, riga).Value.ToString) = 0 Then
            MsgBox("English version can't be deleted!")
            Exit Sub
        End If
        If MsgBox("Are you sure to delete this version: " & listbox2(1, riga).Value.ToString, MsgBoxStyle.YesNo, "Confirm") = MsgBoxResult.Yes Then

            Dim stringa As String
            ' When the default language is being deleted, the default is first reset to id 0 and
            ' reloaded, so datidefault is not left pointing at a removed row.
            If leggidefault(1).ToString = listbox2(0, riga).Value.ToString Then
                stringa = "update datidefault set lingua =0  where id =0"
                eseguicommad(stringa)
                caricalingua(0)
            End If
            stringa = "delete from struttura where id =" & CInt(listbox2(0, riga).Value.ToString)
            eseguicommad(stringa)
            MsgBox("Language deleted")
            ' Rebuild the grid so the deleted row disappears and the default colouring is
            ' refreshed.
            caricagrid()
        End If
    End Sub
End Class
