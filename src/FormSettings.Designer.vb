<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSettings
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonSpeichern = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxWebSiteId = New System.Windows.Forms.TextBox()
        Me.TextBoxStoreId = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxRootCategoryId = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxProductImagesFolder = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxMagento_Username = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonAbbrechen = New System.Windows.Forms.Button()
        Me.TextBoxMagento_Password = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ButtonSpeichern
        '
        Me.ButtonSpeichern.Location = New System.Drawing.Point(283, 297)
        Me.ButtonSpeichern.Name = "ButtonSpeichern"
        Me.ButtonSpeichern.Size = New System.Drawing.Size(122, 41)
        Me.ButtonSpeichern.TabIndex = 0
        Me.ButtonSpeichern.Text = "Speichern"
        Me.ButtonSpeichern.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Website Id"
        '
        'TextBoxWebSiteId
        '
        Me.TextBoxWebSiteId.Location = New System.Drawing.Point(132, 13)
        Me.TextBoxWebSiteId.Name = "TextBoxWebSiteId"
        Me.TextBoxWebSiteId.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxWebSiteId.TabIndex = 2
        '
        'TextBoxStoreId
        '
        Me.TextBoxStoreId.Location = New System.Drawing.Point(132, 39)
        Me.TextBoxStoreId.Name = "TextBoxStoreId"
        Me.TextBoxStoreId.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxStoreId.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Store Id"
        '
        'TextBoxRootCategoryId
        '
        Me.TextBoxRootCategoryId.Location = New System.Drawing.Point(132, 65)
        Me.TextBoxRootCategoryId.Name = "TextBoxRootCategoryId"
        Me.TextBoxRootCategoryId.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxRootCategoryId.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Root Category Id"
        '
        'TextBoxProductImagesFolder
        '
        Me.TextBoxProductImagesFolder.Location = New System.Drawing.Point(132, 92)
        Me.TextBoxProductImagesFolder.Name = "TextBoxProductImagesFolder"
        Me.TextBoxProductImagesFolder.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxProductImagesFolder.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Product images folder"
        '
        'TextBoxMagento_Username
        '
        Me.TextBoxMagento_Username.Location = New System.Drawing.Point(132, 118)
        Me.TextBoxMagento_Username.Name = "TextBoxMagento_Username"
        Me.TextBoxMagento_Username.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxMagento_Username.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Magento Username"
        '
        'ButtonAbbrechen
        '
        Me.ButtonAbbrechen.Location = New System.Drawing.Point(155, 297)
        Me.ButtonAbbrechen.Name = "ButtonAbbrechen"
        Me.ButtonAbbrechen.Size = New System.Drawing.Size(122, 41)
        Me.ButtonAbbrechen.TabIndex = 11
        Me.ButtonAbbrechen.Text = "Abbrechen"
        Me.ButtonAbbrechen.UseVisualStyleBackColor = True
        '
        'TextBoxMagento_Password
        '
        Me.TextBoxMagento_Password.Location = New System.Drawing.Point(132, 144)
        Me.TextBoxMagento_Password.Name = "TextBoxMagento_Password"
        Me.TextBoxMagento_Password.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxMagento_Password.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Magento Password"
        '
        'FormSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(421, 350)
        Me.Controls.Add(Me.TextBoxMagento_Password)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ButtonAbbrechen)
        Me.Controls.Add(Me.TextBoxMagento_Username)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxProductImagesFolder)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxRootCategoryId)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxStoreId)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxWebSiteId)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonSpeichern)
        Me.Name = "FormSettings"
        Me.Text = "Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonSpeichern As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWebSiteId As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStoreId As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRootCategoryId As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxProductImagesFolder As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMagento_Username As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonAbbrechen As System.Windows.Forms.Button
    Friend WithEvents TextBoxMagento_Password As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
