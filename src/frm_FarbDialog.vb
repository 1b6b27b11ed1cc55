Public Class frm_FarbDialog
    Public colResult As String
    Public instance As ColorTranslator
    Private Sub frm_FarbDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim strArray As String() = [Enum].GetNames(GetType(KnownColor))
        ' Load runs at every ShowDialog of the same instance, so the list is filled anew.
        cb_Farben.Items.Clear()
        For Each strColor In strArray
            Dim col As KnownColor = DirectCast([Enum].Parse(GetType(KnownColor), strColor), KnownColor)
            ' Keeps only colours after Transparent in KnownColor, which drops the system colours
            ' listed before it; the few system colours placed after the named colours still
            ' appear.
            If col > KnownColor.Transparent Then
                cb_Farben.Items.Add(strColor)
            End If
        Next


        ' A colour code the caller puts here before showing the form is the list's text, so OK
        ' without editing keeps it, and sets the first preview; an unreadable code falls back to
        ' Control.
        cb_Farben.Text = colResult
        If colResult <> "" Then
            Try
                pan_Color.BackColor = ColorTranslator.FromHtml(colResult)
            Catch ex As Exception
                pan_Color.BackColor = SystemColors.Control

            End Try

        End If

    End Sub

    Private Sub cb_Farben_TextChanged(sender As Object, e As EventArgs) Handles cb_Farben.TextChanged
        Try
            ' FromHtml reads names and #RRGGBB codes, so listed names and chooser output both
            ' preview.
            pan_Color.BackColor = ColorTranslator.FromHtml(cb_Farben.Text)
        Catch ex As Exception
            pan_Color.BackColor = SystemColors.Control

        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim cDia As New ColorDialog
        If cDia.ShowDialog = DialogResult.OK Then
            cb_Farben.Text = ColorTranslator.ToHtml(cDia.Color)
        End If
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click
        colResult = cb_Farben.Text
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Empty tells the caller the dialog was cancelled.
        colResult = ""
        Me.Close()
    End Sub

    Private Sub cb_Farben_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_Farben.SelectedIndexChanged

    End Sub
End Class
