<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmSecurePublish
    Inherits System.Windows.Forms.Form

    ''' <summary>
    '''  Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    '''  Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            If disposing AndAlso (components IsNot Nothing) Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        lblTitle = New Label()
        lblInput = New Label()
        txtName = New TextBox()
        btnSubmit = New Button()
        lblResult = New Label()
        SuspendLayout()
        ' 
        ' lblTitle
        ' 
        lblTitle.AutoSize = True
        lblTitle.Location = New Point(301, 51)
        lblTitle.Name = ChrW(0)
        lblTitle.Size = New Size(221, 25)
        lblTitle.TabIndex = 0
        lblTitle.Text = ChrW(0) & ChrW(0)
        ' 
        ' lblInput
        ' 
        lblInput.AutoSize = True
        lblInput.Location = New Point(255, 124)
        lblInput.Name = ChrW(0)
        lblInput.Size = New Size(146, 25)
        lblInput.TabIndex = 1
        lblInput.Text = ChrW(0) & ChrW(0)
        ' 
        ' txtName
        ' 
        txtName.Location = New Point(420, 118)
        txtName.Name = ChrW(0)
        txtName.Size = New Size(150, 31)
        txtName.TabIndex = 2
        ' 
        ' btnSubmit
        ' 
        btnSubmit.Location = New Point(353, 189)
        btnSubmit.Name = ChrW(0)
        btnSubmit.Size = New Size(112, 34)
        btnSubmit.TabIndex = 3
        btnSubmit.Text = ChrW(0) & ChrW(0) & ChrW(0)
        btnSubmit.UseVisualStyleBackColor = True
        ' 
        ' lblResult
        ' 
        lblResult.AutoSize = True
        lblResult.Location = New Point(274, 263)
        lblResult.Name = ChrW(0)
        lblResult.Size = New Size(0, 25)
        lblResult.TabIndex = 4
        ' 
        ' FrmSecurePublish
        ' 
        AutoScaleDimensions = New SizeF(10F, 25F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(800, 450)
        Controls.Add(lblResult)
        Controls.Add(btnSubmit)
        Controls.Add(txtName)
        Controls.Add(lblInput)
        Controls.Add(lblTitle)
        Name = ChrW(0) & ChrW(0) & ChrW(0)
        Text = ChrW(0) & ChrW(0) & ChrW(0)
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents lblTitle As Label
    Friend WithEvents lblInput As Label
    Friend WithEvents txtName As TextBox
    Friend WithEvents btnSubmit As Button
    Friend WithEvents lblResult As Label

End Class
