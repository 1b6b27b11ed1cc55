Imports System.Drawing.Imaging
Imports System.IO

Public Class Second1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new class instance for each test, so each test gets its own folder with a
    ''' fresh GUID.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "NorteVex-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' The bitmaps go into a Poslogos subfolder of the folder that every test sets as myPath.
        Directory.CreateDirectory(Path.Combine(folder, "Poslogos"))
        ' Each bitmap has its own width (30 to 60), so an image's width shows which file was
        ' loaded. The TMKBILD files are the fallbacks that the unreadable-settings test expects.
        For Each logo In {("eins.png", 30), ("zwei.png", 40), ("TMKBILD1.PNG", 50), ("TMKBILD2.PNG", 60)}
            Using b As New Bitmap(logo.Item2, 10)
                b.Save(Path.Combine(folder, "Poslogos", logo.Item1), ImageFormat.Png)
            End Using
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A recursive delete removes the folder together with the saved bitmaps.
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Shows the preview as the program does, with its logo folder pointed at this test's.</summary>
    Private Function Preview(settings As Action(Of frm_Second1)) As frm_Second1
        Dim s As New frm_Second1
        settings(s)
        ' The handler runs when Show raises Load, so myPath points at the test folder while the
        ' form loads.
        AddHandler s.Load, Sub() s.myPath = folder
        s.Show()
        ' Lets pending window messages be handled before the caller asserts.
        Application.DoEvents()
        Return s
    End Function

    <Fact>
    Public Sub Form1HandsItsSettingsToThePreview()
        Dim f = MyProject.Forms.Form1
        f.Show()
        f.ed_HexColorHintergrung.Text = "#204060"
        f.ed_Logo1.Text = "eins.png"
        f.ed_Logo2.Text = "zwei.png"
        f.chk_Pause.Checked = False
        f.ed_ZahlungProzent.Text = "40"
        f.ed_BildProzent.Text = "30"
        f.ed_ZahlenFontFamily.Text = FontFamily.GenericSerif.Name
        f.ed_ZahlenFontSize.Text = "20"
        f.ed_ZahlenFontStyle.Text = "1"
        ' Attached to the default frm_Second1 instance, which Button1 is expected to show.
        AddHandler MyProject.Forms.frm_Second1.Load, Sub() MyProject.Forms.frm_Second1.myPath = folder
        Dim seen As frm_Second1 = Nothing
        Dim contentShown As Boolean
        WhenOpen(Sub(d)
                     seen = CType(d, frm_Second1)
                     ' Read inside the callback, before Close, while the form is still shown.
                     contentShown = seen.Pan_Ebene0.Visible
                     d.Close()
                 End Sub)
        f.Button1.PerformClick()

        Assert.Equal(&H204060, seen.BackColor.ToArgb() And &HFFFFFF)
        Assert.Equal(30, seen.BackgroundImage.Width)
        Assert.Equal(40, seen.TLP_Bild.Image.Width)
        Assert.True(contentShown)
        ' Percentages are split: 40 for the number row leaves 60 for row 0, and an image share of
        ' 30 leaves 70 for column 1.
        Assert.Equal(40, seen.TLP1.RowStyles(2).Height)
        Assert.Equal(60, seen.TLP1.RowStyles(0).Height)
        Assert.Equal(30, seen.TLP2.ColumnStyles(0).Width)
        Assert.Equal(70, seen.TLP2.ColumnStyles(1).Width)
        For Each label As Label In seen.TLP3.Controls
            Assert.Equal(FontFamily.GenericSerif.Name, label.Font.FontFamily.Name)
            Assert.Equal(20, label.Font.Size)
            ' Style text "1" is FontStyle.Bold.
            Assert.Equal(FontStyle.Bold, label.Font.Style)
        Next
    End Sub

    <Fact>
    Public Sub UnreadableSettingsFallBackToSteelBlueTheTmkLogosAndTwentyFivePercent()
        Using s = Preview(Sub(p)
                              p.Farbe = "keine Farbe"
                              p.TLP1_Bild = "fehlt.png"
                              p.TLP2_Bild = ""
                              ' Both "80" and the non-number "viel" are expected to give 25
                              ' percent.
                              p.TLP1_ZahlenGroesse = "80"
                              p.TLP2_BildGroesse = "viel"
                          End Sub)
            Assert.Equal(Color.SteelBlue, s.BackColor)
            ' Widths 50 and 60 identify TMKBILD1 and TMKBILD2 as the fallbacks for the missing
            ' file name and the empty one.
            Assert.Equal(50, s.BackgroundImage.Width)
            Assert.Equal(60, s.TLP_Bild.Image.Width)
            Assert.Equal(25, s.TLP1.RowStyles(2).Height)
            Assert.Equal(25, s.TLP2.ColumnStyles(0).Width)
        End Using
    End Sub

    <Fact>
    Public Sub PauseHidesTheContentButKeepsColourAndBackgroundLogo()
        Using s = Preview(Sub(p)
                              p.Pause = True
                              p.Farbe = "#204060"
                              p.TLP1_Bild = "eins.png"
                              p.TLP2_Bild = "zwei.png"
                              p.TLP1_ZahlenGroesse = "40"
                          End Sub)
            Assert.False(s.Pan_Ebene0.Visible)
            Assert.Equal(&H204060, s.BackColor.ToArgb() And &HFFFFFF)
            Assert.Equal(30, s.BackgroundImage.Width)
            ' Pause leaves the background logo (30 wide) but no picture in TLP_Bild.
            Assert.Null(s.TLP_Bild.Image)
            Assert.Equal(30, s.TLP1.RowStyles(2).Height)
        End Using
    End Sub
End Class
