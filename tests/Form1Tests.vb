''' <summary>
''' Clicks Form1's buttons that open the colour dialog and the font dialog. Each click is preceded
''' by WhenOpen, so that a timer fills in and closes the modal dialog while PerformClick blocks. All
''' tests share the default Form1 instance and only show it, so text set by one test can still be
''' there in the next. The assembly attribute keeps the tests from running in parallel.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub BackgroundColourComesFromTheColourDialogAndCancelKeepsIt()
        Dim f = MyProject.Forms.Form1
        f.Show()
        ' This is set first so the test can check that the dialog's first preview starts from the
        ' field's colour.
        f.ed_HexColorHintergrung.Text = "#102030"
        Dim firstPreview As Color
        Dim listed As New List(Of Integer)
        WhenOpen(Sub(d)
                     Dim farb = CType(d, frm_FarbDialog)
                     firstPreview = farb.pan_Color.BackColor
                     ' The item counts of both openings are compared at the end to show that
                     ' reopening the dialog does not add colours a second time.
                     listed.Add(farb.cb_Farben.Items.Count)
                     farb.cb_Farben.Text = "Gold"
                     farb.btn_OK.PerformClick()
                 End Sub)
        f.btn_ColorDialog.PerformClick()
        Assert.Equal(&H102030, firstPreview.ToArgb() And &HFFFFFF)
        Assert.Equal("Gold", f.ed_HexColorHintergrung.Text)
        ' Besides the text, the field's BackColor must show the chosen colour.
        Assert.Equal(Color.Gold.ToArgb(), f.ed_HexColorHintergrung.BackColor.ToArgb())

        WhenOpen(Sub(d)
                     Dim farb = CType(d, frm_FarbDialog)
                     listed.Add(farb.cb_Farben.Items.Count)
                     farb.cb_Farben.Text = "Red"
                     ' Button2 closes the dialog without taking "Red", so the field must still
                     ' read "Gold".
                     farb.Button2.PerformClick()
                 End Sub)
        f.btn_ColorDialog.PerformClick()
        Assert.Equal("Gold", f.ed_HexColorHintergrung.Text)
        Assert.Equal(listed(0), listed(1))
    End Sub

    <Fact>
    Public Sub ArticleColourComesFromTheColourDialogAndUnreadableTextKeepsTheBackColor()
        Dim f = MyProject.Forms.Form1
        f.Show()
        ' The order matters: the unreadable second text is copied, but the BackColor must keep
        ' 0x123456 from the first pass.
        For Each chosen In {"#123456", "keine Farbe"}
            WhenOpen(Sub(d)
                         Dim farb = CType(d, frm_FarbDialog)
                         farb.cb_Farben.Text = chosen
                         farb.btn_OK.PerformClick()
                     End Sub)
            f.btn_FarbDialogArtikel.PerformClick()
            Assert.Equal(chosen, f.ed_HexColorArtikel.Text)
            Assert.Equal(&H123456, f.ed_HexColorArtikel.BackColor.ToArgb() And &HFFFFFF)
        Next
    End Sub

    <Fact>
    Public Sub ArticleFontFillsFamilySizeStyleAndShowsTheColourName()
        Dim f = MyProject.Forms.Form1
        f.Show()
        Dim family = FontFamily.GenericSerif.Name
        Dim shown As String = Nothing
        WhenOpen(Sub(d)
                     ' The font dialog's colour list is found by its current text "Black".
                     Dim colours = Find(Of ComboBox)(d, "Black")
                     colours.SelectedIndex = colours.FindStringExact("Green")
                     ' This is armed before ChooseFont clicks OK, because the next form is
                     ' expected to open then and to hold the colour name in its private
                     ' msgbox_text field.
                     WhenOpen(Sub(box)
                                  shown = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                  Find(Of Button)(box, "OK").PerformClick()
                              End Sub)
                     ChooseFont(d, family, "Bold Italic", "12")
                 End Sub)
        f.Button2.PerformClick()
        Assert.Equal(family, f.ed_GridFontFamily.Text)
        Assert.Equal("12", f.ed_GridFontSize.Text)
        ' The style field holds the FontStyle number: Bold 1 plus Italic 2 gives 3.
        Assert.Equal("3", f.ed_GridFontStyle.Text)
        Assert.Equal("Green", shown)
    End Sub

    <Fact>
    Public Sub NumbersFontFillsFamilySizeAndStyle()
        Dim f = MyProject.Forms.Form1
        f.Show()
        Dim family = FontFamily.GenericSansSerif.Name
        WhenOpen(Sub(d) ChooseFont(d, family, "Italic", "14"))
        f.Button3.PerformClick()
        Assert.Equal(family, f.ed_ZahlenFontFamily.Text)
        Assert.Equal("14", f.ed_ZahlenFontSize.Text)
        ' Italic alone is FontStyle value 2.
        Assert.Equal("2", f.ed_ZahlenFontStyle.Text)
    End Sub
End Class
