Imports IntraSell_DLL

' The store's file lies in the user's application data folder; each test points that folder
' (XDG_CONFIG_HOME under Mono) at a new folder of its own, so the user's settings stay untouched.
Public Class FormSettingsTests
    Implements IDisposable

    ''' <summary>
    ''' The folder gets a random name under the temp path and is not created here, so it exists only
    ''' after something writes to the store; AbbrechenClosesAndWritesNothing relies on that.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        ' ClassSettings builds its file path when each instance is created. So this has to run
        ' before any ClassSettings or FormSettings is made, and xUnit's new class instance per
        ' test gives each test its own folder.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deleting recursively removes settings.txt together with its IntraSell_DLL folder. The
        ' Exists check covers tests that never wrote anything.
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub LoadSettingsReadsTheFiveKeysIntoMySettings()
        ' The store keys differ from the My.Settings property names. For example,
        ' "intrasell_daten_2_ConnectionString" has to land in intrasell_daten_2ConnectionString.
        Dim Settings As New ClassSettings
        Settings.Write("intrasell_daten_2_ConnectionString", "Server=db;Database=intrasell_daten_2")
        Settings.Write("MagentoSync.Magento_password", "secret")
        Settings.Write("MagentoSync.Magento_username", "shop")
        Settings.Write("Magento2Sync.MandantNr", "7")
        Settings.Write("Magento2Sync.productimages", "/srv/images")

        FormSettings.LoadSettings()

        Assert.Equal("Server=db;Database=intrasell_daten_2", MagentoSync.My.Settings.intrasell_daten_2ConnectionString)
        Assert.Equal("secret", MagentoSync.My.Settings.Magento_password)
        Assert.Equal("shop", MagentoSync.My.Settings.Magento_username)
        Assert.Equal("7", MagentoSync.My.Settings.MandantNr)
        Assert.Equal("/srv/images", MagentoSync.My.Settings.productimages)
    End Sub

    ''' <summary>
    ''' The dialog is shown before the boxes are set, so these six values replace whatever it put
    ''' there on opening. The caller is left to close it.
    ''' </summary>
    Private Shared Function ShowFilled() As FormSettings
        Dim Dialog As New FormSettings
        Dialog.Show()
        Dialog.TextBoxWebSiteId.Text = "1"
        Dialog.TextBoxStoreId.Text = "2"
        Dialog.TextBoxRootCategoryId.Text = "3"
        Dialog.TextBoxProductImagesFolder.Text = "/srv/images"
        Dialog.TextBoxMagento_Username.Text = "shop"
        Dialog.TextBoxMagento_Password.Text = "secret"
        Return Dialog
    End Function

    <Fact>
    Public Sub SpeichernWritesEachBoxReloadsMySettingsAndCloses()
        Dim Dialog = ShowFilled()
        ' PerformClick runs the click handler synchronously, so its effects can be checked right
        ' after.
        Dialog.ButtonSpeichern.PerformClick()

        ' Closing a form opened with Show disposes it, so IsDisposed is how the test sees that the
        ' dialog closed.
        Assert.True(Dialog.IsDisposed)
        Dim Settings As New ClassSettings
        Assert.Equal("1", Settings.Read("Magento2Sync.Website_Id"))
        Assert.Equal("2", Settings.Read("Magento2Sync.Store_Id"))
        Assert.Equal("3", Settings.Read("Magento2Sync.Root_Category_Id"))
        Assert.Equal("/srv/images", Settings.Read("Magento2Sync.productimages"))
        Assert.Equal("shop", Settings.Read("MagentoSync.Magento_username"))
        Assert.Equal("secret", Settings.Read("MagentoSync.Magento_password"))
        ' Of the six boxes, only these three are checked in My.Settings after the save.
        Assert.Equal("shop", MagentoSync.My.Settings.Magento_username)
        Assert.Equal("secret", MagentoSync.My.Settings.Magento_password)
        Assert.Equal("/srv/images", MagentoSync.My.Settings.productimages)
    End Sub

    <Fact>
    Public Sub OpeningFillsTheBoxesSoSpeichernKeepsTheStoredValues()
        Dim Settings As New ClassSettings
        ' Each key gets its own value, such as "Magento2Sync.Store_Id value", so a box wired to
        ' the wrong key would fail the check.
        Dim Keys = {"Magento2Sync.Website_Id", "Magento2Sync.Store_Id", "Magento2Sync.Root_Category_Id",
                    "Magento2Sync.productimages", "MagentoSync.Magento_username", "MagentoSync.Magento_password"}
        For Each Key In Keys
            Settings.Write(Key, Key & " value")
        Next

        Dim Dialog As New FormSettings
        Dialog.Show()
        ' No box is touched here. Matching values after the click can only come from the boxes
        ' being filled from the store on opening.
        Dialog.ButtonSpeichern.PerformClick()

        Assert.True(Dialog.IsDisposed)
        For Each Key In Keys
            Assert.Equal(Key & " value", Settings.Read(Key))
        Next
    End Sub

    <Fact>
    Public Sub AbbrechenClosesAndWritesNothing()
        Dim Dialog = ShowFilled()
        Dialog.ButtonAbbrechen.PerformClick()

        Assert.True(Dialog.IsDisposed)
        ' The folder only appears once the store writes, so its absence shows that not even the
        ' directory was created.
        Assert.False(Directory.Exists(Folder))
    End Sub

    <Fact>
    Public Sub SpeichernOnAStoreThatCannotBeWrittenShowsTheMessageAndStaysOpen()
        Dim Dialog = ShowFilled()
        ' A folder where the store's file should be makes every write fail.
        Directory.CreateDirectory(Path.Combine(Folder, "IntraSell_DLL", "settings.txt"))
        Dim MessageShown = False
        ' The click below blocks while its message is open, so the check runs from this timer's
        ' Tick during that wait, every 100 ms.
        Dim Closer As New Timer With {.Interval = 100}
        AddHandler Closer.Tick, Sub()
                                    ' Any open form other than the dialog is taken as the message.
                                    ' Exit For right after Close stops the loop from walking
                                    ' OpenForms after it has changed.
                                    For Each Open As Form In Application.OpenForms
                                        If Open IsNot Dialog Then
                                            MessageShown = True
                                            Open.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        Closer.Start()
        Dialog.ButtonSpeichern.PerformClick()
        ' Disposing stops the timer so it can't close a form in a later step.
        Closer.Dispose()

        Assert.True(MessageShown)
        ' A failed save leaves the dialog open and keeps the typed values in it.
        Assert.False(Dialog.IsDisposed)
        Assert.True(Dialog.Visible)
        Assert.Equal("shop", Dialog.TextBoxMagento_Username.Text)
        Assert.Equal("secret", Dialog.TextBoxMagento_Password.Text)
        ' Dispose only deletes the folder, so the dialog still open here is closed explicitly.
        Dialog.Close()
    End Sub
End Class
