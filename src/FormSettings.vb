' Lets the user edit Magento sync settings stored through ClassSettings and mirrors some of them
' into My.Settings. Loading fills the boxes, and saving writes them back under the same keys,
' reloads so My.Settings matches, then closes.
Imports IntraSell_DLL

Public Class FormSettings

    Public Shared Sub LoadSettings()
        Dim Settings As New ClassSettings
        ' The connection string and MandantNr are copied into My.Settings but are not shown or
        ' edited on this form.
        My.Settings.intrasell_daten_2ConnectionString = Settings.Read("intrasell_daten_2_ConnectionString")
        My.Settings.Magento_password = Settings.Read("MagentoSync.Magento_password")
        My.Settings.Magento_username = Settings.Read("MagentoSync.Magento_username")
        My.Settings.MandantNr = Settings.Read("Magento2Sync.MandantNr")
        My.Settings.productimages = Settings.Read("Magento2Sync.productimages")
    End Sub

    ' On Form load
    Private Sub FormSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Runs first so the folder, username and password boxes show refreshed My.Settings
            ' values; the three IDs are read straight from the store.
            LoadSettings()
            Dim Settings As New ClassSettings
            TextBoxWebSiteId.Text = Settings.Read("Magento2Sync.Website_Id")
            TextBoxStoreId.Text = Settings.Read("Magento2Sync.Store_Id")
            TextBoxRootCategoryId.Text = Settings.Read("Magento2Sync.Root_Category_Id")
            TextBoxProductImagesFolder.Text = My.Settings.productimages
            TextBoxMagento_Username.Text = My.Settings.Magento_username
            TextBoxMagento_Password.Text = My.Settings.Magento_password
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' ON Speichern Klick
    Private Sub ButtonSpeichern_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSpeichern.Click
        Try
            ' Schreiben
            Dim Settings As New ClassSettings

            Settings.Write("MagentoSync.Magento_username", TextBoxMagento_Username.Text)
            Settings.Write("MagentoSync.Magento_password", TextBoxMagento_Password.Text)
            Settings.Write("Magento2Sync.Store_Id", TextBoxStoreId.Text)
            Settings.Write("Magento2Sync.Website_Id", TextBoxWebSiteId.Text)
            Settings.Write("Magento2Sync.Root_Category_Id", TextBoxRootCategoryId.Text)
            Settings.Write("Magento2Sync.productimages", TextBoxProductImagesFolder.Text)

            ' Lesen
            FormSettings_Load(Nothing, Nothing)

            Me.Close()
        Catch ex As Exception
            ' Writes that ran before the failure stay stored, and the form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonAbbrechen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAbbrechen.Click
        ' Closes without writing anything.
        Me.Close()
    End Sub
End Class
