' Sets up a secondary display form when it is shown, using public string fields the caller fills
' in beforehand: a background colour, two image file names, two percentage sizes and font
' settings. Load sets myPath to the application startup folder before Shown runs, and both images
' are looked up in its Poslogos subfolder with fixed fallback files. When Pause is true, only the
' colour and background image are applied and Pan_Ebene0 is hidden. Otherwise the second image,
' the table proportions and the label fonts are set too. Each step has its own Try block, so a
' failing step is skipped and leaves the designer values in place.
Imports System.IO
Public Class frm_Second1

    Public Farbe As String
    Public Pause As Boolean
    Public FontFamilyArtikel As String
    Public FontFamilyZahlen As String
    Public FontGroesseArtikel As String
    Public FontGroesseZahlen As String
    Public FontStyleArtikel As String
    Public FontStyleZahlen As String
    Public TLP1_ZahlenGroesse As String
    Public TLP2_BildGroesse As String
    Public TLP1_Bild As String
    Public TLP2_Bild As String
    Public myPath As String

    Private Sub frm_Second1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Pause = True Then
            Pan_Ebene0.Visible = False
        Else
            Pan_Ebene0.Visible = True
        End If

        Dim BildX As Image
        Dim BildY As Image

        'Color nach Farbe verändern
        Try
            ' FromHtml reads forms such as "#RRGGBB" or a known colour name, and any text it
            ' cannot parse falls back to SteelBlue.
            Me.BackColor = ColorTranslator.FromHtml(Farbe)
        Catch ex As Exception
            Me.BackColor = Color.SteelBlue
        End Try
        'bild1 als Hintergrund übertragen
        Try
            ' If TLP1_Bild names no existing file, the fixed fallback file is tried. If neither
            ' exists, BildX stays Nothing and the background image is cleared.
            If File.Exists(Path.Combine(myPath, "Poslogos", TLP1_Bild)) = True Then
                BildX = System.Drawing.Image.FromFile(Path.Combine(myPath, "Poslogos", TLP1_Bild))
            Else
                If File.Exists(Path.Combine(myPath, "Poslogos", "TMKBILD1.PNG")) = True Then
                    BildX = System.Drawing.Image.FromFile(Path.Combine(myPath, "Poslogos", "TMKBILD1.PNG"))
                End If
            End If
            Me.BackgroundImage = BildX
        Catch ex As Exception

        End Try


        If Pause = False Then
            'bild2 nach table2(linkes feld) übertragen
            Try
                If File.Exists(Path.Combine(myPath, "Poslogos", TLP2_Bild)) = True Then
                    BildY = System.Drawing.Image.FromFile(Path.Combine(myPath, "Poslogos", TLP2_Bild))
                Else
                    If File.Exists(Path.Combine(myPath, "Poslogos", "TMKBILD2.PNG")) = True Then
                        BildY = System.Drawing.Image.FromFile(Path.Combine(myPath, "Poslogos", "TMKBILD2.PNG"))

                    End If

                End If
                TLP_Bild.Image = BildY
            Catch ex As Exception

            End Try


            'Ebene 1
            'Größe oben und unten unterschiedlich an spinner anpassen
            Try
                TLP1.RowStyles(0).SizeType = SizeType.Percent
                TLP1.RowStyles(2).SizeType = SizeType.Percent
                Dim myMenge As Integer
                If IsNumeric(TLP1_ZahlenGroesse) Then
                    myMenge = CInt(TLP1_ZahlenGroesse)
                    ' Non-numeric text and values outside 20 to 70 both become 25, giving a 75/25
                    ' split between the top and bottom rows; for example, "40" gives 60 on top and
                    ' 40 at the bottom. The middle row's style is not touched.
                    If myMenge < 20 Or myMenge > 70 Then
                        myMenge = 25
                    End If
                Else
                    myMenge = 25
                End If
                TLP1.RowStyles(0).Height = 100 - myMenge
                TLP1.RowStyles(2).Height = myMenge
                TLP1.RowStyles(0).Height = 100 - myMenge
            Catch ex As Exception

            End Try
            'Ebene 2
            'Größe links und rechts unterschiedlich an spinner anpassen
            Try
                TLP2.ColumnStyles(0).SizeType = SizeType.Percent
                TLP2.ColumnStyles(1).SizeType = SizeType.Percent
                Dim myMenge As Integer
                If IsNumeric(TLP2_BildGroesse) Then
                    myMenge = CInt(TLP2_BildGroesse)
                    ' Same rule for columns: column 0 (the image) gets myMenge and column 1 gets
                    ' the rest, so "30" gives 30 and 70.
                    If myMenge < 20 Or myMenge > 70 Then
                        myMenge = 25
                    End If
                Else
                    myMenge = 25
                End If
                TLP2.ColumnStyles(1).Width = 100 - myMenge
                TLP2.ColumnStyles(0).Width = myMenge
                TLP2.ColumnStyles(1).Width = 100 - myMenge
            Catch ex As Exception

            End Try
            'Schriften mit übernehmen
            Try
                Dim mygroesse As Single = 8
                Dim mystyle As Integer = 0

                ' Without a numeric size, the current size of lab_Summe is kept. The style number
                ' is cast to the FontStyle flags, so 0 is regular and 3 is bold plus italic.
                If IsNumeric(FontGroesseZahlen) Then
                    mygroesse = CSng(FontGroesseZahlen)
                Else
                    'übergabe default
                    mygroesse = lab_Summe.Font.Size
                End If
                If IsNumeric(FontStyleZahlen) Then
                    mystyle = CInt(FontStyleZahlen)

                End If

                ' If FontFamilyZahlen is not an installed family, this throws and the whole font
                ' step is skipped.
                Dim myFont As New FontFamily(FontFamilyZahlen)
                Dim Font1 As New Font(myFont, mygroesse, CType(mystyle, FontStyle))

                'ct1, ct2, ct3, ct4, ct5, ct6 (summe, wert summe,...) Font ändern 
                For Each ctls As Label In TLP3.Controls
                    ctls.Font = Font1
                Next
            Catch ex As Exception
            End Try

        End If
    End Sub

    Private Sub frm_Second1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load runs before Shown, so this path is in place before any image lookup and replaces
        ' any value the caller assigned.
        myPath = Application.StartupPath
    End Sub
End Class
