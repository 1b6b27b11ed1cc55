<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ed_HexColorHintergrung = New System.Windows.Forms.TextBox()
        Me.btn_ColorDialog = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Pan_ColorAuswahl = New System.Windows.Forms.Panel()
        Me.chk_Pause = New System.Windows.Forms.CheckBox()
        Me.ed_Logo2 = New System.Windows.Forms.TextBox()
        Me.ed_Logo1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ed_ZahlungProzent = New System.Windows.Forms.TextBox()
        Me.ed_BildProzent = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ed_ZahlenFontStyle = New System.Windows.Forms.TextBox()
        Me.ed_ZahlenFontSize = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ed_ZahlenFontFamily = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lab_1 = New System.Windows.Forms.Label()
        Me.ed_GridFontStyle = New System.Windows.Forms.TextBox()
        Me.ed_GridFontSize = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ed_GridFontFamily = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ed_HexColorArtikel = New System.Windows.Forms.TextBox()
        Me.btn_FarbDialogArtikel = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Pan_ColorAuswahl.SuspendLayout()
        Me.SuspendLayout()
        '
        'ed_HexColorHintergrung
        '
        Me.ed_HexColorHintergrung.Location = New System.Drawing.Point(122, 10)
        Me.ed_HexColorHintergrung.Name = "ed_HexColorHintergrung"
        Me.ed_HexColorHintergrung.ReadOnly = True
        Me.ed_HexColorHintergrung.Size = New System.Drawing.Size(110, 22)
        Me.ed_HexColorHintergrung.TabIndex = 0
        '
        'btn_ColorDialog
        '
        Me.btn_ColorDialog.Location = New System.Drawing.Point(234, 9)
        Me.btn_ColorDialog.Name = "btn_ColorDialog"
        Me.btn_ColorDialog.Size = New System.Drawing.Size(88, 24)
        Me.btn_ColorDialog.TabIndex = 1
        Me.btn_ColorDialog.Text = "FarbDialog"
        Me.btn_ColorDialog.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(354, 347)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Pan_ColorAuswahl
        '
        Me.Pan_ColorAuswahl.Controls.Add(Me.TextBox1)
        Me.Pan_ColorAuswahl.Controls.Add(Me.btn_FarbDialogArtikel)
        Me.Pan_ColorAuswahl.Controls.Add(Me.Label7)
        Me.Pan_ColorAuswahl.Controls.Add(Me.TextBox2)
        Me.Pan_ColorAuswahl.Controls.Add(Me.ed_HexColorArtikel)
        Me.Pan_ColorAuswahl.Controls.Add(Me.chk_Pause)
        Me.Pan_ColorAuswahl.Controls.Add(Me.ed_Logo2)
        Me.Pan_ColorAuswahl.Controls.Add(Me.ed_Logo1)
        Me.Pan_ColorAuswahl.Controls.Add(Me.Label6)
        Me.Pan_ColorAuswahl.Controls.Add(Me.Label4)
        Me.Pan_ColorAuswahl.Controls.Add(Me.Label5)
        Me.Pan_ColorAuswahl.Controls.Add(Me.ed_ZahlungProzent)
        Me.Pan_ColorAuswahl.Controls.Add(Me.ed_BildProzent)
        Me.Pan_ColorAuswahl.Controls.Add(Me.Label3)
        Me.Pan_ColorAuswahl.Controls.Add(Me.Label2)
        Me.Pan_ColorAuswahl.Controls.Add(Me.ed_ZahlenFontStyle)
        Me.Pan_ColorAuswahl.Controls.Add(Me.ed_ZahlenFontSize)
        Me.Pan_ColorAuswahl.Controls.Add(Me.Button3)
        Me.Pan_ColorAuswahl.Controls.Add(Me.ed_ZahlenFontFamily)
        Me.Pan_ColorAuswahl.Controls.Add(Me.Label1)
        Me.Pan_ColorAuswahl.Controls.Add(Me.lab_1)
        Me.Pan_ColorAuswahl.Controls.Add(Me.ed_GridFontStyle)
        Me.Pan_ColorAuswahl.Controls.Add(Me.ed_GridFontSize)
        Me.Pan_ColorAuswahl.Controls.Add(Me.Button2)
        Me.Pan_ColorAuswahl.Controls.Add(Me.ed_GridFontFamily)
        Me.Pan_ColorAuswahl.Controls.Add(Me.ed_HexColorHintergrung)
        Me.Pan_ColorAuswahl.Controls.Add(Me.btn_ColorDialog)
        Me.Pan_ColorAuswahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pan_ColorAuswahl.Location = New System.Drawing.Point(12, 25)
        Me.Pan_ColorAuswahl.Name = "Pan_ColorAuswahl"
        Me.Pan_ColorAuswahl.Size = New System.Drawing.Size(549, 286)
        Me.Pan_ColorAuswahl.TabIndex = 4
        '
        'chk_Pause
        '
        Me.chk_Pause.AutoSize = True
        Me.chk_Pause.Location = New System.Drawing.Point(34, 243)
        Me.chk_Pause.Name = "chk_Pause"
        Me.chk_Pause.Size = New System.Drawing.Size(95, 20)
        Me.chk_Pause.TabIndex = 21
        Me.chk_Pause.Text = "CheckBox1"
        Me.chk_Pause.UseVisualStyleBackColor = True
        '
        'ed_Logo2
        '
        Me.ed_Logo2.Location = New System.Drawing.Point(175, 205)
        Me.ed_Logo2.Name = "ed_Logo2"
        Me.ed_Logo2.Size = New System.Drawing.Size(203, 22)
        Me.ed_Logo2.TabIndex = 20
        Me.ed_Logo2.Text = "GDI.PNG"
        '
        'ed_Logo1
        '
        Me.ed_Logo1.Location = New System.Drawing.Point(175, 181)
        Me.ed_Logo1.Name = "ed_Logo1"
        Me.ed_Logo1.Size = New System.Drawing.Size(203, 22)
        Me.ed_Logo1.TabIndex = 5
        Me.ed_Logo1.Text = "GDI.PNG"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 16)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Logo Kasse geschlossen"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Logo Kasse geschlossen"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 151)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(195, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Höhe/ Breite ZahlungsLogo (%)"
        '
        'ed_ZahlungProzent
        '
        Me.ed_ZahlungProzent.Location = New System.Drawing.Point(234, 120)
        Me.ed_ZahlungProzent.Name = "ed_ZahlungProzent"
        Me.ed_ZahlungProzent.Size = New System.Drawing.Size(54, 22)
        Me.ed_ZahlungProzent.TabIndex = 5
        Me.ed_ZahlungProzent.Text = "33"
        '
        'ed_BildProzent
        '
        Me.ed_BildProzent.Location = New System.Drawing.Point(234, 148)
        Me.ed_BildProzent.Name = "ed_BildProzent"
        Me.ed_BildProzent.Size = New System.Drawing.Size(54, 22)
        Me.ed_BildProzent.TabIndex = 16
        Me.ed_BildProzent.Text = "25"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(185, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Höhe/ Breite Zahlungsinfo (%)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 16)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Font Zahlen"
        '
        'ed_ZahlenFontStyle
        '
        Me.ed_ZahlenFontStyle.Location = New System.Drawing.Point(290, 89)
        Me.ed_ZahlenFontStyle.Name = "ed_ZahlenFontStyle"
        Me.ed_ZahlenFontStyle.ReadOnly = True
        Me.ed_ZahlenFontStyle.Size = New System.Drawing.Size(31, 22)
        Me.ed_ZahlenFontStyle.TabIndex = 11
        '
        'ed_ZahlenFontSize
        '
        Me.ed_ZahlenFontSize.Location = New System.Drawing.Point(234, 89)
        Me.ed_ZahlenFontSize.Name = "ed_ZahlenFontSize"
        Me.ed_ZahlenFontSize.ReadOnly = True
        Me.ed_ZahlenFontSize.Size = New System.Drawing.Size(54, 22)
        Me.ed_ZahlenFontSize.TabIndex = 10
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(449, 85)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(94, 28)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Font Dialog"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ed_ZahlenFontFamily
        '
        Me.ed_ZahlenFontFamily.Location = New System.Drawing.Point(122, 89)
        Me.ed_ZahlenFontFamily.Name = "ed_ZahlenFontFamily"
        Me.ed_ZahlenFontFamily.ReadOnly = True
        Me.ed_ZahlenFontFamily.Size = New System.Drawing.Size(110, 22)
        Me.ed_ZahlenFontFamily.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Font Artikel"
        '
        'lab_1
        '
        Me.lab_1.AutoSize = True
        Me.lab_1.Location = New System.Drawing.Point(3, 13)
        Me.lab_1.Name = "lab_1"
        Me.lab_1.Size = New System.Drawing.Size(116, 16)
        Me.lab_1.TabIndex = 6
        Me.lab_1.Text = "Farbe Hintergrund"
        '
        'ed_GridFontStyle
        '
        Me.ed_GridFontStyle.Location = New System.Drawing.Point(290, 65)
        Me.ed_GridFontStyle.Name = "ed_GridFontStyle"
        Me.ed_GridFontStyle.ReadOnly = True
        Me.ed_GridFontStyle.Size = New System.Drawing.Size(31, 22)
        Me.ed_GridFontStyle.TabIndex = 5
        '
        'ed_GridFontSize
        '
        Me.ed_GridFontSize.Location = New System.Drawing.Point(234, 65)
        Me.ed_GridFontSize.Name = "ed_GridFontSize"
        Me.ed_GridFontSize.ReadOnly = True
        Me.ed_GridFontSize.Size = New System.Drawing.Size(54, 22)
        Me.ed_GridFontSize.TabIndex = 4
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(448, 51)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(94, 28)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Font Dialog"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ed_GridFontFamily
        '
        Me.ed_GridFontFamily.Location = New System.Drawing.Point(122, 65)
        Me.ed_GridFontFamily.Name = "ed_GridFontFamily"
        Me.ed_GridFontFamily.ReadOnly = True
        Me.ed_GridFontFamily.Size = New System.Drawing.Size(110, 22)
        Me.ed_GridFontFamily.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 16)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Farbe Artikelgrid"
        '
        'ed_HexColorArtikel
        '
        Me.ed_HexColorArtikel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ed_HexColorArtikel.Location = New System.Drawing.Point(122, 34)
        Me.ed_HexColorArtikel.Name = "ed_HexColorArtikel"
        Me.ed_HexColorArtikel.ReadOnly = True
        Me.ed_HexColorArtikel.Size = New System.Drawing.Size(110, 22)
        Me.ed_HexColorArtikel.TabIndex = 7
        '
        'btn_FarbDialogArtikel
        '
        Me.btn_FarbDialogArtikel.Location = New System.Drawing.Point(234, 34)
        Me.btn_FarbDialogArtikel.Name = "btn_FarbDialogArtikel"
        Me.btn_FarbDialogArtikel.Size = New System.Drawing.Size(88, 24)
        Me.btn_FarbDialogArtikel.TabIndex = 22
        Me.btn_FarbDialogArtikel.Text = "FarbDialog"
        Me.btn_FarbDialogArtikel.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(324, 89)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(87, 22)
        Me.TextBox1.TabIndex = 24
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(324, 65)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(87, 22)
        Me.TextBox2.TabIndex = 23
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(573, 382)
        Me.Controls.Add(Me.Pan_ColorAuswahl)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.Pan_ColorAuswahl.ResumeLayout(False)
        Me.Pan_ColorAuswahl.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ed_HexColorHintergrung As TextBox
    Friend WithEvents btn_ColorDialog As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Pan_ColorAuswahl As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents ed_GridFontFamily As TextBox
    Friend WithEvents ed_GridFontStyle As TextBox
    Friend WithEvents ed_GridFontSize As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ed_ZahlenFontStyle As TextBox
    Friend WithEvents ed_ZahlenFontSize As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents ed_ZahlenFontFamily As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents lab_1 As Label
    Friend WithEvents ed_ZahlungProzent As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ed_BildProzent As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ed_Logo2 As TextBox
    Friend WithEvents ed_Logo1 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents chk_Pause As CheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents ed_HexColorArtikel As TextBox
    Friend WithEvents btn_FarbDialogArtikel As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
End Class
