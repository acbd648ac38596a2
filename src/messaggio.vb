''' <summary>
''' A small dialog whose OK and Cancel buttons set the matching DialogResult and close it, and which
''' moves the mouse pointer to a fixed offset from its top-left corner when it loads.
''' </summary>
Public Class messaggio

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The DialogResult is set before closing so that a ShowDialog caller receives the button
        ' choice.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub messaggio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cursorPos As New Point
        ' Left and Top are the form's screen position, so a form at (100, 50) puts the pointer at
        ' (300, 170).
        cursorPos.X = Me.Left + 200
        cursorPos.Y = Me.Top + 120
        System.Windows.Forms.Cursor.Position = cursorPos
    End Sub
End Class
