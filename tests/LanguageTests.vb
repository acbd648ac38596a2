Imports telvatec

''' <summary>The language setup: struttura lists and manages the languages, modifystruct edits one.</summary>
Public Class LanguageTests
    ''' <summary>The next open dialog of type T gets the action.</summary>
    Private Shared Sub OnDialog(Of T As Form)(ByVal act As Action(Of T))
        ' Each queued step gets a dialog: it returns False and leaves the dialog alone when it is
        ' not a T, otherwise it runs the action and returns True.
        Steps.Enqueue(Function(d)
                          If TypeOf d IsNot T Then Return False
                          act(CType(d, T))
                          Return True
                      End Function)
    End Sub

    ''' <summary>A copy of the English row under another id and name, with its own first text.</summary>
    Private Shared Sub AddLanguage(ByVal id As Integer, ByVal name As String, ByVal trad1 As String)
        ' Table t copies row id 0 (English), takes the new id, lingua and trad1, and is inserted
        ' back, so every other text keeps its English value; trad1 is the text et1 shows.
        eseguicommad("create temp table t as select * from struttura where id=0; update t set id=" & id &
                     ", lingua='" & name & "', trad1='" & trad1 & "'; insert into struttura select * from t")
    End Sub

    Private Shared Sub SelectRow(ByVal s As struttura, ByVal name As String)
        ' First throws if no row's column 1 holds the name; setting CurrentCell moves the grid's
        ' selection to that row for the struttura buttons.
        Dim row As DataGridViewRow = s.listbox2.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(1).Value.ToString() = name)
        s.listbox2.CurrentCell = row.Cells(1)
    End Sub

    ''' <summary>
    ''' English, Deutsch (2) and Zulu (3), with Zulu the default; the steps follow the expected
    ''' order of dialogs: the list, the editor opened by Button1 and closed by Button2, then the
    ''' list again.
    ''' </summary>
    <Fact>
    Public Sub ListShowsTheLanguagesSortedWithTheDefaultInGreenAndExitCloses()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                AddLanguage(2, "Deutsch", "Anschluss")
                AddLanguage(3, "Zulu", "Z")
                ' leggidefault(1) reads this lingua column back, as DatabaseRules shows, so
                ' language 3 becomes the default.
                eseguicommad("update datidefault set lingua =3 where id =0")
                Dim names As String() = Nothing
                Dim green As String = Nothing
                Dim editorOpened As Boolean
                OnDialog(Of struttura)(Sub(s)
                                           names = s.listbox2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value.ToString()).ToArray()
                                           ' Single throws unless exactly one row has green text,
                                           ' so this also checks that only the default is marked.
                                           green = s.listbox2.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.DefaultCellStyle.ForeColor = Drawing.Color.Green).Cells(1).Value.ToString()
                                           Click(s.Button1)
                                       End Sub)
                OnDialog(Of modifystruct)(Sub(m)
                                              editorOpened = True
                                              Click(m.Button2)
                                          End Sub)
                OnDialog(Of struttura)(Sub(s) Click(s.Button2))
                ' The asserts below run after this click returns and read what the steps captured.
                f.Button1.PerformClick()
                Assert.Equal({"Deutsch", "English", "Zulu"}, names)
                Assert.Equal("Zulu", green)
                Assert.True(editorOpened)
                Assert.False(Global.telvatec.My.MyProject.Forms.modifystruct.Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' Choosing Deutsch with okp must store id 2 as the default and relabel the open main window,
    ''' and a new main window, as at the next start, shows the same text.
    ''' </summary>
    <Fact>
    Public Sub SelectMakesTheLanguageTheDefaultNowAndAtTheNextStart()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                AddLanguage(2, "Deutsch", "Anschluss")
                OnDialog(Of struttura)(Sub(s)
                                           SelectRow(s, "Deutsch")
                                           Click(s.okp)
                                       End Sub)
                ' One OK for the single message expected after okp, whose text Shown holds below.
                Answer("OK")
                f.Button1.PerformClick()
                Assert.Equal({"Language selected"}, Shown)
                Assert.Equal(2, leggidefault(1))
                Assert.Equal("Anschluss", f.et1.Text)
                Assert.Equal("Anschluss", NewMain().et1.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' For entry 27 the editor shows the English text in both label and box; texttab0 is the text
    ''' et1 shows, so saving relabels the main window at once.
    ''' </summary>
    <Fact>
    Public Sub EditShowsTheTextsAndSaveWritesThem()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                Dim name As String = Nothing, label As String = Nothing, text As String = Nothing
                OnDialog(Of struttura)(Sub(s)
                                           SelectRow(s, "English")
                                           Click(s.Button1)
                                       End Sub)
                OnDialog(Of modifystruct)(Sub(m)
                                              name = m.lingua.Text
                                              label = m.ltab27.Text
                                              text = m.texttab27.Text
                                              m.texttab0.Text = "Serial port"
                                              Click(m.Button1)
                                          End Sub)
                Answer("OK")
                OnDialog(Of struttura)(Sub(s) Click(s.Button2))
                f.Button1.PerformClick()
                Assert.Equal({"English", "Read from Meter", "Read from Meter"}, {name, label, text})
                Assert.Equal({"Saved"}, Shown)
                Assert.Equal("Serial port", f.et1.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Saving the empty editor without a name is refused and the editor is expected again, hence
    ''' the second modifystruct step, which fills only the name and the first text.
    ''' </summary>
    <Fact>
    Public Sub NewInsertsTheLanguageWithTheEnglishTextsForTheEmptyOnes()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                Dim names As String() = Nothing
                OnDialog(Of struttura)(Sub(s) Click(s.Button3))
                OnDialog(Of modifystruct)(Sub(m) Click(m.Button1))
                Answer("OK")
                OnDialog(Of modifystruct)(Sub(m)
                                              m.lingua.Text = "Lingua d'Oc"
                                              m.texttab0.Text = "Porta d'uscita"
                                              Click(m.Button1)
                                          End Sub)
                Answer("OK")
                OnDialog(Of struttura)(Sub(s)
                                           names = s.listbox2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value.ToString()).ToArray()
                                           Click(s.Button2)
                                       End Sub)
                f.Button1.PerformClick()
                Assert.Equal({"Insert language name!", "Saved"}, Shown)
                Assert.Equal({"English", "Lingua d'Oc"}, names)
                ' With English alone at id 0, the new language takes id 1.
                Assert.Equal(1, maxrec("id", "struttura"))
                ' The new language isn't the default, so it is loaded by hand; et2 showing the
                ' English "Baudrate" proves the empty texts took the English values.
                caricalingua(1)
                Assert.Equal({"Porta d'uscita", "Baudrate"}, {f.et1.Text, f.et2.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteKeepsEnglishAndMakesItTheDefaultAgain()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                AddLanguage(2, "Deutsch", "Anschluss")
                eseguicommad("update datidefault set lingua =2 where id =0")
                ' A new main window is needed so it starts with the Deutsch default set just
                ' above.
                f = NewMain()
                OnDialog(Of struttura)(Sub(s)
                                           SelectRow(s, "English")
                                           Click(s.Button4)
                                       End Sub)
                Answer("OK")
                OnDialog(Of struttura)(Sub(s)
                                           SelectRow(s, "Deutsch")
                                           Click(s.Button4)
                                       End Sub)
                ' Yes confirms the deletion question, OK the notice after it.
                Answer("Yes", "OK")
                OnDialog(Of struttura)(Sub(s) Click(s.Button2))
                Assert.Equal("Anschluss", f.et1.Text)
                f.Button1.PerformClick()
                Assert.Equal({"English version can't be deleted!", "Are you sure to delete this version: Deutsch", "Language deleted"}, Shown)
                Assert.Equal(0, leggidefault(1))
                Assert.Equal(1, contarec("id", "struttura"))
                Assert.Equal("ComPort", f.et1.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' On a fresh database the default and highest id are 0; eseguicommad returns the count of rows
    ''' changed and throws on bad SQL.
    ''' </summary>
    <Fact>
    Public Sub DatabaseRules()
        Run(Sub()
                Fresh()
                Assert.Equal(0, leggidefault(1))
                Assert.Equal(0, maxrec("id", "struttura"))
                Assert.Equal(1, eseguicommad("update datidefault set lingua =5 where id =0"))
                Assert.Equal(5, leggidefault(1))
                Assert.ThrowsAny(Of Exception)(Function() eseguicommad("update nowhere set lingua =5"))
                AddLanguage(7, "Seven", "7")
                Assert.Equal(7, maxrec("id", "struttura"))
            End Sub)
    End Sub
End Class
