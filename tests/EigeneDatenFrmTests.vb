Imports System.IO
Imports DAS51

Public Class EigeneDatenFrmTests
    ''' <summary>
    ''' Sets every global to a known value and gives two settings values that differ from those
    ''' globals. A test can then tell whether the form wrote a setting or only showed the global.
    ''' </summary>
    Private Shared Sub SetGlobals()
        Globals.Company = "Heiztechnik GmbH"
        Globals.Street = "Hauptstraße 5"
        Globals.Town = "54321 Beispielstadt"
        Globals.Phone = "0111"
        Globals.Fax = "0112"
        Globals.Mobile = "0113"
        Globals.Email = "post@example.org"
        Globals.Homepage = "www.example.org"
        Globals.LogoPath = ""
        Globals.Techniker = "Erika Muster"
        DAS51.My.Settings.MyCompany = "gespeichert"
        DAS51.My.Settings.MyLogoPath = "gespeichert.png"
    End Sub

    <Fact>
    Public Sub LoadShowsTheGlobalsAndOkSavesAllFields()
        SetGlobals()
        ' A new form is made for each showing, because closing it disposes it, as the IsDisposed
        ' checks confirm.
        Dim form As New EigeneDatenFrm()
        ShowDialog(form, Sub()
                             Assert.Equal("Heiztechnik GmbH", form.CompanyTextBox.Text)
                             Assert.Equal("Hauptstraße 5", form.StreetTextBox.Text)
                             Assert.Equal("54321 Beispielstadt", form.TowntextBox.Text)
                             Assert.Equal("Erika Muster", form.TechnikerTextBox.Text)
                             Assert.Equal(DAS51.My.Resources.TTResetInput, form.ToolTip.GetToolTip(form.DefaultButton))
                             ' The boxes are listed in the same order as the globals and settings
                             ' compared after OK, so box i must end up as "Wert i" in both.
                             Dim boxes = {form.CompanyTextBox, form.StreetTextBox, form.TowntextBox, form.PhoneTextbox, form.FaxTextbox,
                                 form.MobileTextbox, form.EMailTextbox, form.HomepageTextBox, form.LogoPathTextBox, form.TechnikerTextBox}
                             For i = 0 To boxes.Length - 1
                                 boxes(i).Text = "Wert " & i
                             Next
                             form.OK_Button.PerformClick()
                         End Sub)
        Assert.True(form.IsDisposed)
        Assert.Equal({"Wert 0", "Wert 1", "Wert 2", "Wert 3", "Wert 4", "Wert 5", "Wert 6", "Wert 7", "Wert 8", "Wert 9"},
            {Globals.Company, Globals.Street, Globals.Town, Globals.Phone, Globals.Fax, Globals.Mobile, Globals.Email, Globals.Homepage, Globals.LogoPath, Globals.Techniker})
        With DAS51.My.Settings
            Assert.Equal({"Wert 0", "Wert 1", "Wert 2", "Wert 3", "Wert 4", "Wert 5", "Wert 6", "Wert 7", "Wert 8", "Wert 9"},
                {.MyCompany, .MyStreet, .MyTown, .MyPhone, .MyFax, .MyMobile, .MyEmail, .MyHomepage, .MyLogoPath, .MyTechniker})
        End With
    End Sub

    <Fact>
    Public Sub DefaultFillsSampleValuesAndCancelSavesNone()
        SetGlobals()
        ' The logo path here is not one of the sample values, so the test can show that Default
        ' leaves LogoPathTextBox as it was.
        Globals.LogoPath = "/kein/logo.png"
        Dim form As New EigeneDatenFrm()
        ShowDialog(form, Sub()
                             ' Default only fills the boxes. Cancel then discards them, so the
                             ' global and the setting keep what SetGlobals gave them.
                             form.DefaultButton.PerformClick()
                             Assert.Equal("Musterfirma AG", form.CompanyTextBox.Text)
                             Assert.Equal("Max Mustermann", form.TechnikerTextBox.Text)
                             Assert.Equal("/kein/logo.png", form.LogoPathTextBox.Text)
                             form.CANCEL_Button.PerformClick()
                         End Sub)
        Assert.True(form.IsDisposed)
        Assert.Equal("Heiztechnik GmbH", Globals.Company)
        Assert.Equal("gespeichert", DAS51.My.Settings.MyCompany)
    End Sub

    <Fact>
    Public Sub ALogoPathToAnImageShowsItAndIsStoredAPathToNoFileIsNot()
        SetGlobals()
        ' A unique name in the temp folder keeps the file apart from other runs; the 8 by 4 bitmap
        ' gives a width to check.
        Dim image = Path.Combine(Path.GetTempPath(), "das51-logo-" & Guid.NewGuid().ToString("N") & ".png")
        Using bitmap As New Drawing.Bitmap(8, 4)
            bitmap.Save(image, Drawing.Imaging.ImageFormat.Png)
        End Using
        ' The path is set before the form is made, so its Load reads it.
        Globals.LogoPath = image
        Dim form As New EigeneDatenFrm()
        Dim noImage = image & ".txt"
        File.WriteAllText(noImage, "kein Bild")
        ShowDialog(form, Sub()
                             Assert.NotNull(form.PictureBox1.Image)
                             Assert.Equal(8, form.PictureBox1.Image.Width)
                             ' A logo path that loads as an image is written to the settings as
                             ' soon as the form loads, before OK is pressed.
                             Assert.Equal(image, DAS51.My.Settings.MyLogoPath)
                             ' A chosen file that is no image empties the preview, which then repaints.
                             form.LogoPathTextBox.Text = noImage
                             ' BildAktualisieren is not public, so the test calls it through
                             ' reflection after changing the path box.
                             GetType(EigeneDatenFrm).GetMethod("BildAktualisieren", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, Nothing)
                             Assert.Null(form.PictureBox1.Image)
                             form.Refresh()
                             ' The setting keeps the earlier image path, because a file that is
                             ' not an image is not stored.
                             Assert.Equal(image, DAS51.My.Settings.MyLogoPath)
                         End Sub)

        ' The setting is reset so that the next showing can prove it leaves the setting alone.
        DAS51.My.Settings.MyLogoPath = "gespeichert.png"
        ' A path to a file that does not exist loads no preview and does not overwrite the
        ' setting.
        Globals.LogoPath = image & ".fehlt"
        form = New EigeneDatenFrm()
        ShowDialog(form, Sub()
                             Assert.Null(form.PictureBox1.Image)
                             Assert.Equal("gespeichert.png", DAS51.My.Settings.MyLogoPath)
                         End Sub)
        File.Delete(image)
        File.Delete(noImage)
    End Sub
End Class
