''' <summary>
''' Collects display settings in text boxes and hands them on to other forms. Two handlers send a
''' hex color through frm_FarbDialog's colResult and tint the text box with it. Two others fill font
''' fields from a FontDialog. Button1 copies the fields into frm_Second1 before showing it modally.
''' </summary>
Public Class Form1

    Private Sub Btn_ColorDialog_Click(sender As Object, e As EventArgs) Handles btn_ColorDialog.Click
        ' Seeding colResult with the current text lets the dialog start from it. An empty result
        ' after closing leaves the text box unchanged.
        frm_FarbDialog.colResult = ed_HexColorHintergrung.Text
        frm_FarbDialog.ShowDialog()
        If frm_FarbDialog.colResult <> "" Then ed_HexColorHintergrung.Text = frm_FarbDialog.colResult
        Try
            ' FromHtml throws on text it cannot parse, such as "xyz". The empty catch then keeps
            ' the previous back color.
            ed_HexColorHintergrung.BackColor = ColorTranslator.FromHtml(ed_HexColorHintergrung.Text)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' These properties are assigned before ShowDialog so that they are already set when the
        ' modal form opens.
        frm_Second1.Farbe = ed_HexColorHintergrung.Text
        frm_Second1.TLP1_Bild = ed_Logo1.Text
        frm_Second1.TLP2_Bild = ed_Logo2.Text
        frm_Second1.Pause = chk_Pause.Checked
        frm_Second1.TLP1_ZahlenGroesse = ed_ZahlungProzent.Text
        frm_Second1.TLP2_BildGroesse = ed_BildProzent.Text
        frm_Second1.FontFamilyZahlen = ed_ZahlenFontFamily.Text
        frm_Second1.FontStyleZahlen = ed_ZahlenFontStyle.Text
        frm_Second1.FontGroesseZahlen = ed_ZahlenFontSize.Text
        frm_Second1.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim fd As New FontDialog
        fd.ShowColor = True

        If fd.ShowDialog() = DialogResult.OK Then
            ed_GridFontFamily.Text = fd.Font.FontFamily.Name
            ed_GridFontSize.Text = fd.Font.Size.ToString
            ' The style is stored as the integer of the FontStyle flags, for example Bold plus
            ' Italic gives 1 + 2 = 3.
            ed_GridFontStyle.Text = CStr(CInt(fd.Font.Style))
            ' The chosen color is only shown, never stored in any field.
            MsgBox(fd.Color.ToKnownColor.ToString)
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim fd As New FontDialog

        If fd.ShowDialog() = DialogResult.OK Then
            ed_ZahlenFontFamily.Text = fd.Font.FontFamily.Name
            ed_ZahlenFontSize.Text = fd.Font.Size.ToString
            ' The style uses the same integer encoding, and Button1 passes it on through
            ' FontStyleZahlen.
            ed_ZahlenFontStyle.Text = CStr(CInt(fd.Font.Style))
        End If

    End Sub

    Private Sub Btn_FarbDialogArtikel_Click(sender As Object, e As EventArgs) Handles btn_FarbDialogArtikel.Click
        ' This follows the same round trip as the background color, applied to the article color
        ' box.
        frm_FarbDialog.colResult = ed_HexColorArtikel.Text
        frm_FarbDialog.ShowDialog()
        If frm_FarbDialog.colResult <> "" Then ed_HexColorArtikel.Text = frm_FarbDialog.colResult
        Try
            ed_HexColorArtikel.BackColor = ColorTranslator.FromHtml(ed_HexColorArtikel.Text)
        Catch ex As Exception
        End Try

    End Sub
End Class
