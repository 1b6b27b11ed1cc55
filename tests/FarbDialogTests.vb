''' <summary>
''' Drives the colour dialog form directly. The first test checks how its colour list is filled and
''' how the preview panel follows the list text. The second test works on the default instance and
''' lets WhenOpen fill in the platform colour chooser that Button1 opens; it closes the form at its
''' end.
''' </summary>
Public Class FarbDialogTests

    <Fact>
    Public Sub ListsTheNamedColoursAndPreviewsNamesCodesAndUnreadableText()
        Using d As New frm_FarbDialog
            d.Show()
            Dim names = d.cb_Farben.Items.Cast(Of String)().ToList()
            Assert.Equal("AliceBlue", names.First())
            Assert.Contains("YellowGreen", names)
            ' Only named colours are expected: Transparent and system colours such as ActiveBorder
            ' must not be listed.
            Assert.DoesNotContain("Transparent", names)
            Assert.DoesNotContain("ActiveBorder", names)

            d.cb_Farben.SelectedItem = "Tomato"
            Assert.Equal(Color.Tomato.ToArgb(), d.pan_Color.BackColor.ToArgb())
            d.cb_Farben.Text = "#123456"
            ' Only the low 24 bits are compared, so the alpha byte does not matter; "#123456" must
            ' give 0x123456.
            Assert.Equal(&H123456, d.pan_Color.BackColor.ToArgb() And &HFFFFFF)
            d.cb_Farben.Text = "keine Farbe"
            ' Text that names no colour resets the preview to SystemColors.Control.
            Assert.Equal(SystemColors.Control, d.pan_Color.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub ManualChoicePutsTheColourIntoTheListText()
        Dim d = MyProject.Forms.frm_FarbDialog
        d.Show()
        ' WhenOpen is armed before the click because PerformClick opens the chooser modally and
        ' returns only after the timer callback has clicked OK.
        WhenOpen(Sub(chooser)
                     ' The platform's colour dialog takes a value typed into its Red, Green and Blue boxes.
                     Dim channels = {("Red:", "18"), ("Green:", "52"), ("Blue:", "86")}
                     For Each channel In channels
                         Dim caption = Find(Of Label)(chooser, channel.Item1)
                         ' A channel's text box is the one on the caption's row (tops less than 8
                         ' pixels apart) and to the right of the label.
                         Dim box = chooser.Controls.OfType(Of TextBox)().First(Function(b) Math.Abs(b.Top - caption.Top) < 8 AndAlso b.Left > caption.Left)
                         ' The protected OnKeyPress is raised through reflection before the text
                         ' is set, as a typed digit would be.
                         GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs("1"c)})
                         box.Text = channel.Item2
                     Next
                     Find(Of Button)(chooser, "OK").PerformClick()
                 End Sub)
        d.Button1.PerformClick()
        ' Decimal 18, 52 and 86 are hex 12, 34 and 56, so the list text must read "#123456".
        Assert.Equal("#123456", d.cb_Farben.Text)
        d.Close()
    End Sub
End Class
