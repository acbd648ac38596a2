Imports telvatec

''' <summary>The start, the notice and the About box.</summary>
Public Class StartTests
    ''' <summary>
    ''' Exposes the protected OnCreateSplashScreen and OnCreateMainForm so the splash and main form
    ''' are built without running the application.
    ''' </summary>
    Private Class App
        Inherits Global.telvatec.My.MyApplication
        Public Function Start() As Form
            OnCreateSplashScreen()
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartFromAnotherFolderShowsTheSplashThenTheMainWindowWithTheEnglishTexts()
        Run(Sub()
                Fresh()
                ' Clearing the default instance makes OnCreateMainForm build a new main form.
                Global.telvatec.My.MyProject.Forms.TelvaTec = Nothing
                Dim app As New App()
                Dim f As TelvaTec = app.Start()
                Assert.IsType(Of SplashScreen1)(app.SplashScreen)
                f.Show()
                ' Pump lets the shown form handle its messages before the texts are checked.
                Pump(0.2)
                Assert.Equal("ComPort", f.et1.Text)
                Assert.Equal("Read from Meter", f.contom.Text)
                Assert.Equal("Write Configuration", f.writec.Text)
                Assert.Equal("COM1", f.portacom.SelectedItem)
                Assert.Equal("Water", f.tlettura1.SelectedItem)
            End Sub)
    End Sub

    <Fact>
    Public Sub NoticeShowsItsTextAndOkClosesIt()
        Run(Sub()
                Fresh()
                Answer("OK")
                avvisoex("Some notice")
                Assert.Equal({"Some notice"}, Shown)
                Assert.False(Global.telvatec.My.MyProject.Forms.avviso.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub InfoButtonOpensTheAboutBox()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                Dim version As String = Nothing
                ' This step returns what Click returns, not True, and reads the version label
                ' before OK closes the box.
                Steps.Enqueue(Function(d)
                                  If TypeOf d IsNot ab1 Then Return False
                                  version = CType(d, ab1).LabelVersion.Text
                                  Return Click(CType(d, ab1).OKButton)
                              End Function)
                f.Button6.PerformClick()
                Assert.Equal("Version 1.6.0", version)
                Assert.False(Global.telvatec.My.MyProject.Forms.ab1.Visible)
            End Sub)
    End Sub
End Class
