Imports System.IO

Public Class EigeneDatenFrm

  Private MyImage As Bitmap

  Private Sub EigeneDatenFrm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    ' The form is disposed after closing, so this instance cannot be shown again. The preview's
    ' bitmap is released with it, so the logo file is not kept open.
    If MyImage IsNot Nothing Then MyImage.Dispose()
    Dispose()
  End Sub

  Private Sub EigeneDatenFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    CompanyTextBox.Text = Company
    StreetTextBox.Text = Street
    TowntextBox.Text = Town
    PhoneTextbox.Text = Phone
    FaxTextbox.Text = Fax
    MobileTextbox.Text = Mobile
    EMailTextbox.Text = Email
    HomepageTextBox.Text = Homepage
    LogoPathTextBox.Text = LogoPath
    TechnikerTextBox.Text = Techniker

    BildAktualisieren()

    SetTooltips()

  End Sub

  Private Sub SetTooltips()

    ToolTip.SetToolTip(PictureBox1, My.Resources.Resources.TTImage)
    ToolTip.SetToolTip(FileButton, My.Resources.Resources.TTChooseImage)
    ToolTip.SetToolTip(LogoPathTextBox, My.Resources.Resources.TTImagepath)
    ToolTip.SetToolTip(DefaultButton, My.Resources.Resources.TTResetInput)

  End Sub


  Private Sub EigeneDatenFrm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' The preview may have put a new path into the settings; closing without OK sets it back.
    My.Settings.MyLogoPath = LogoPath
  End Sub


  Private Sub FileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileButton.Click

    ' FilterIndex counts from 1, so 1 selects "Alle Bilder"; "*.jp*g" matches both .jpg and .jpeg.
    With OpenFileDialog
      'Filter definieren
      .Filter = "Alle Bilder|*.bmp;*.png;*.gif;*.jp*g" & "|Bitmaps (*.bmp)|*.bmp" & "|PNG (*.png)|*.png" & "|JPEG (*.jp*g)|*.jp*g" & "|GIF (*.gif)|*.gif"
      'Vorauswahl für die Anzeige im Dialog (hier alle Bilder)
      .FilterIndex = 1
      'Dem Filenamen einen Text zuweisen - wird als default im Dialog angezeigt"
      .FileName = ""
      'Diesen Titel hat der Dialog
      .Title = "Bild auswählen"
    End With

    'Dialog anzeigen
    If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

      LogoPathTextBox.Text = OpenFileDialog.FileName
      BildAktualisieren()

    End If

  End Sub

  Private Sub BildAktualisieren()
    'Bild wieder aufbauen

    If MyImage IsNot Nothing Then
      ' The old bitmap is released before a new one is loaded, because a Bitmap built from a path
      ' keeps that file open while it lives. The preview lets go of it first, so it never shows a
      ' released bitmap.
      PictureBox1.Image = Nothing
      MyImage.Dispose()
    End If

    ' StretchImage fills the box and does not keep the logo's aspect ratio.
    PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage

    ' An empty or missing path makes File.Exists false, and a file that is no readable image makes
    ' New Bitmap throw; either way the preview stays empty and the stored path as it was.
    If File.Exists(LogoPathTextBox.Text) Then

      Try
        MyImage = New Bitmap(LogoPathTextBox.Text)
      Catch ex As ArgumentException
        Return
      End Try
      PictureBox1.Image = MyImage
      ' The path goes into the settings as soon as the preview loads; FormClosing sets it to
      ' LogoPath, which only OK changes.
      My.Settings.MyLogoPath = LogoPathTextBox.Text


    End If

  End Sub


  Private Sub DefaultButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultButton.Click

    ' Only the text fields get sample values; the logo path is left unchanged.
    CompanyTextBox.Text = "Musterfirma AG"
    StreetTextBox.Text = "Beispielweg 1"
    TowntextBox.Text = "12345 Musterstadt"
    PhoneTextbox.Text = "01234 - 5678"
    FaxTextbox.Text = "01234 - 5679"
    MobileTextbox.Text = "0800  - 0000000"
    EMailTextbox.Text = "info@musterfirma.example"
    HomepageTextBox.Text = "www.musterfirma.example"
    TechnikerTextBox.Text = "Max Mustermann"

  End Sub

  Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

    Company = CompanyTextBox.Text
    Street = StreetTextBox.Text
    Town = TowntextBox.Text
    Phone = PhoneTextbox.Text
    Fax = FaxTextbox.Text
    Mobile = MobileTextbox.Text
    Email = EMailTextbox.Text
    Homepage = HomepageTextBox.Text
    LogoPath = LogoPathTextBox.Text
    Techniker = TechnikerTextBox.Text

    ' Werte speichern
    My.Settings.MyCompany = Company
    My.Settings.MyStreet = Street
    My.Settings.MyTown = Town
    My.Settings.MyPhone = Phone
    My.Settings.MyFax = Fax
    My.Settings.MyMobile = Mobile
    My.Settings.MyEmail = Email
    My.Settings.MyHomepage = Homepage
    My.Settings.MyLogoPath = LogoPath
    My.Settings.MyTechniker = Techniker

    Me.Close()

  End Sub

  Private Sub CANCEL_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CANCEL_Button.Click
    Close()
  End Sub
End Class
