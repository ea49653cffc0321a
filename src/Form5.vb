''' <summary>
''' Form that loads the Logger table into DataSet1, lets the user save edits back through the table
''' adapter or reload them, and only hides itself when dismissed.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LoggerTableAdapter.Fill(Me.DataSet1.Logger)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Make sure you save all your changes to log before you close program, or you'll loose all your flights!")
        ' Hide only makes the form invisible, so the form and any unsaved edits stay in memory.
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Commits the row still being edited, so that Update also writes it.
        Me.LoggerBindingSource.EndEdit()
        Me.LoggerTableAdapter.Update(Me.DataSet1.Logger)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.LoggerTableAdapter.Fill(Me.DataSet1.Logger)
    End Sub
End Class
