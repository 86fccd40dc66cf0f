<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_AddItem
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbArtNo = New System.Windows.Forms.TextBox
        Me.TbArtText = New System.Windows.Forms.TextBox
        Me.TbArtLocation = New System.Windows.Forms.TextBox
        Me.TbArtValue = New System.Windows.Forms.TextBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Art #"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Text"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Location"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Bestand"
        '
        'TbArtNo
        '
        Me.TbArtNo.Location = New System.Drawing.Point(70, 12)
        Me.TbArtNo.Name = "TbArtNo"
        Me.TbArtNo.Size = New System.Drawing.Size(104, 20)
        Me.TbArtNo.TabIndex = 0
        '
        'TbArtText
        '
        Me.TbArtText.Location = New System.Drawing.Point(70, 38)
        Me.TbArtText.Name = "TbArtText"
        Me.TbArtText.Size = New System.Drawing.Size(189, 20)
        Me.TbArtText.TabIndex = 1
        '
        'TbArtLocation
        '
        Me.TbArtLocation.Location = New System.Drawing.Point(70, 64)
        Me.TbArtLocation.Name = "TbArtLocation"
        Me.TbArtLocation.Size = New System.Drawing.Size(189, 20)
        Me.TbArtLocation.TabIndex = 2
        '
        'TbArtValue
        '
        Me.TbArtValue.Location = New System.Drawing.Point(70, 90)
        Me.TbArtValue.Name = "TbArtValue"
        Me.TbArtValue.Size = New System.Drawing.Size(104, 20)
        Me.TbArtValue.TabIndex = 3
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(103, 125)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 4
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(184, 125)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 5
        Me.ButtonCancel.Text = "Abbrechen"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'Form_AddItem
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(274, 160)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TbArtNo)
        Me.Controls.Add(Me.TbArtText)
        Me.Controls.Add(Me.TbArtLocation)
        Me.Controls.Add(Me.TbArtValue)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Form_AddItem"
        Me.Text = "Neuer Artikel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TbArtNo As System.Windows.Forms.TextBox
    Friend WithEvents TbArtText As System.Windows.Forms.TextBox
    Friend WithEvents TbArtLocation As System.Windows.Forms.TextBox
    Friend WithEvents TbArtValue As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button

End Class
