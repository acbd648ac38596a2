' Edits one row of the struttura table in the Access file data\dati.mdb under the startup folder:
' a language name plus sixty translated texts. On load, row id 0 fills the labels ltab0 to ltab59.
' When idlingua holds an id, that row fills lingua and the textboxes texttab0 to texttab59. Saving
' fills empty boxes from the labels, builds an UPDATE for an existing id or an INSERT for a new
' one, runs it through eseguicommad, then refreshes the struttura form's grid.
Imports System.Data.OleDb

Public Class modifystruct

    Private Sub modifystruct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strconntest As String
        Dim connesistema As OleDbConnection
        Dim md As String = Application.StartupPath
        md &= "\data\dati.mdb"
        Dim strsql As String
        Dim ctr As Control
        Dim dbcmd As OleDbCommand
        Dim dbreadtest As OleDbDataReader
        Dim t As Integer
        ' Row id 0 supplies the reference texts shown beside each textbox.
        strsql = "select  * from struttura where id=0"
        strconntest = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & md & ";Persist Security Info=False"
        connesistema = New OleDbConnection(strconntest)
        connesistema.Open()
        dbcmd = New OleDbCommand(strsql, connesistema)
        dbreadtest = dbcmd.ExecuteReader()

        While dbreadtest.Read()
            ' Control t reads column t+2, so column 1 is the language name; the empty Catch leaves
            ' an entry unchanged if its control or column is missing.
            For t = 0 To 59
                Try
                    ctr = Me.pdt.Controls.Find("ltab" & t.ToString, False)(0)
                    ctr.Text = dbreadtest.GetValue(t + 2).ToString
                Catch ex As Exception
                End Try
            Next
        End While

        dbreadtest.Close()

        ' An empty idlingua means a new language, so the textboxes stay blank.
        If idlingua.Text <> "" Then
            strsql = "select  * from struttura where id=" & CInt(idlingua.Text).ToString
            Dim dbcmdb As OleDbCommand = New OleDbCommand(strsql, connesistema)
            Dim dbreadtestb As OleDbDataReader = dbcmdb.ExecuteReader()

            While dbreadtestb.Read()
                lingua.Text = dbreadtestb.GetValue(1).ToString
                For t = 0 To 59
                    Try
                        ctr = Me.pdt.Controls.Find("texttab" & t.ToString, False)(0)
                        ctr.Text = dbreadtestb.GetValue(t + 2).ToString
                    Catch ex As Exception
                    End Try
                Next
            End While
            dbreadtestb.Close()

        End If
        connesistema.Close()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If lingua.Text = "" Then
            MsgBox("Insert language name!")
            Exit Sub
        End If

        Dim frasesql As String
        Dim mdbPercorso As String
        Dim ctr As Control
        Dim j As Integer

        mdbPercorso = Application.StartupPath
        mdbPercorso &= "\data\dati.mdb"
        ' Runs before the SQL is built so blank boxes are saved with the reference text rather
        ' than empty strings.
        controllotesto()
        If idlingua.Text <> "" Then
            frasesql = "update struttura set "

            ' Doubling apostrophes keeps them literal inside the SQL string.
            frasesql &= "lingua ='" & lingua.Text.Replace("'", "''") & "', "

            For t = 0 To 59
                ' texttab t maps to trad(t+1), for example texttab0 to trad1 and texttab59 to
                ' trad60; no comma follows the last pair.
                frasesql &= "trad" & (t + 1).ToString & "='"
                ctr = Me.pdt.Controls.Find("texttab" & t.ToString, False)(0)
                frasesql &= ctr.Text.Replace("'", "''") & "'"
                If t <> 59 Then
                    frasesql &= ", "
                End If
            Next
            frasesql &= " where id=" & CInt(idlingua.Text).ToString
        Else
            frasesql = "insert into struttura (id, lingua, "
            For t = 0 To 59
                frasesql &= "trad" & (t + 1).ToString
                If t <> 59 Then
                    frasesql &= ","
                Else
                    frasesql &= ") values ("
                End If
            Next
            ' The new id is the current maximum id plus one, so a table whose highest id is 3 gets
            ' 4.
            frasesql &= (maxrec("id", "struttura") + 1).ToString
            frasesql &= ", '" & lingua.Text.Replace("'", "''") & "', "
            For j = 0 To 59
                ctr = Me.pdt.Controls.Find("texttab" & j.ToString, False)(0)
                frasesql &= "'" & ctr.Text.Replace("'", "''") & "'"
                If j <> 59 Then
                    frasesql &= ", "
                Else
                    frasesql &= ")"
                End If
            Next
        End If

        eseguicommad(frasesql)
        My.Forms.struttura.caricagrid()

        ' If the edited language is the default one, it is reloaded so the changes take effect at
        ' once.
        If leggidefault(1).ToString = idlingua.Text Then
            caricalingua(CInt(idlingua.Text))
        End If

        MsgBox("Saved")
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes without saving and brings the struttura form forward.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
        My.Forms.struttura.Activate()
    End Sub

    ''' <summary>
    ''' Returns True in every case; unlike the load code, a missing control here raises an exception
    ''' because Find(...)(0) is not wrapped in Try.
    ''' </summary>
    Function controllotesto() As Boolean
        Dim testocontrollato As Control
        Dim lcontrollato As Control
        For t = 0 To 59
            testocontrollato = Me.pdt.Controls.Find("texttab" & t.ToString, False)(0)
            If testocontrollato.Text = "" Then
                lcontrollato = Me.pdt.Controls.Find("ltab" & t.ToString, False)(0)
                testocontrollato.Text = Trim(lcontrollato.Text)
            End If
        Next
        Return True
    End Function

    Private Sub ltab56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ltab56.Click

    End Sub
End Class
