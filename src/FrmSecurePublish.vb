' Handles the submit click: a blank or whitespace-only name gets a message box, and any other name
' goes to the label.
Imports System

Public Class FrmSecurePublish

    Private Sub BtnSubmit_Click(sender As Object, e As EventArgs) Handles btnSubmit.Click
        If String.IsNullOrWhiteSpace(txtName.Text) Then
            MessageBox.Show(ChrW(0) & ChrW(0))
            Return
        End If

        ' Trim drops surrounding spaces.
        lblResult.Text = ChrW(0) & ChrW(0) & txtName.Text.Trim() & ChrW(0)
    End Sub

End Class
