Imports Xunit

' Both tests stay in one class: two tests using Windows Forms at the same time crash Mono.
Public Class FrmSecurePublishTests

    ' Runs action from a Windows Forms Timer, once the message loop that shows the next window is going.
    Private Shared Sub Later(action As Action)
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   timer.Dispose()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub StartOpensTheFormAndReturnsWhenItCloses()
        Dim app As New Global.SecurePublishApp.My.MyApplication()
        Dim opened As Form = Nothing
        Later(Sub()
                  opened = app.OpenForms(0)
                  opened.Close()
              End Sub)
        app.Run(New String() {})
        Assert.IsType(Of FrmSecurePublish)(opened)
    End Sub

    <Fact>
    Public Sub SubmitShowsTheTrimmedNameAndRefusesBlankInput()
        Using form As New FrmSecurePublish()
            form.Show()
            form.txtName.Text = "  Ada Lovelace  "
            form.btnSubmit.PerformClick()
            Dim shown = form.lblResult.Text
            Assert.Equal(ChrW(0) & ChrW(0) & "Ada Lovelace" & ChrW(0), shown)

            Dim messageBox As Form = Nothing
            Later(Sub()
                      messageBox = Application.OpenForms.Cast(Of Form)().Single(Function(f) f IsNot form)
                      messageBox.Close()
                  End Sub)
            form.txtName.Text = " "
            form.btnSubmit.PerformClick()
            Assert.NotNull(messageBox)
            Assert.Equal(shown, form.lblResult.Text)
        End Using
    End Sub

End Class
