<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Second1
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
        Me.Panel_Wiegen = New System.Windows.Forms.Panel()
        Me.Pan_Ebene0 = New System.Windows.Forms.Panel()
        Me.TLP1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TLP2 = New System.Windows.Forms.TableLayoutPanel()
        Me.pan_Zahlen = New System.Windows.Forms.Panel()
        Me.TLP3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Lab_ZuZahlenWert = New System.Windows.Forms.Label()
        Me.Lab_ZuZahlen = New System.Windows.Forms.Label()
        Me.Lab_RabattWert = New System.Windows.Forms.Label()
        Me.Lab_Rabatt = New System.Windows.Forms.Label()
        Me.Lab_SummeWert = New System.Windows.Forms.Label()
        Me.lab_Summe = New System.Windows.Forms.Label()
        Me.TLP_Bild = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Pan_Ebene0.SuspendLayout()
        Me.TLP1.SuspendLayout()
        Me.TLP2.SuspendLayout()
        Me.pan_Zahlen.SuspendLayout()
        Me.TLP3.SuspendLayout()
        CType(Me.TLP_Bild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_Wiegen
        '
        Me.Panel_Wiegen.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Wiegen.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Wiegen.Name = "Panel_Wiegen"
        Me.Panel_Wiegen.Size = New System.Drawing.Size(762, 22)
        Me.Panel_Wiegen.TabIndex = 0
        Me.Panel_Wiegen.Visible = False
        '
        'Pan_Ebene0
        '
        Me.Pan_Ebene0.Controls.Add(Me.TLP1)
        Me.Pan_Ebene0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pan_Ebene0.Location = New System.Drawing.Point(0, 22)
        Me.Pan_Ebene0.Margin = New System.Windows.Forms.Padding(0)
        Me.Pan_Ebene0.Name = "Pan_Ebene0"
        Me.Pan_Ebene0.Padding = New System.Windows.Forms.Padding(20)
        Me.Pan_Ebene0.Size = New System.Drawing.Size(762, 519)
        Me.Pan_Ebene0.TabIndex = 1
        '
        'TLP1
        '
        Me.TLP1.ColumnCount = 1
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP1.Controls.Add(Me.TLP2, 0, 2)
        Me.TLP1.Controls.Add(Me.DataGridView1, 0, 0)
        Me.TLP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP1.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TLP1.Location = New System.Drawing.Point(20, 20)
        Me.TLP1.Margin = New System.Windows.Forms.Padding(0)
        Me.TLP1.Name = "TLP1"
        Me.TLP1.RowCount = 3
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TLP1.Size = New System.Drawing.Size(722, 479)
        Me.TLP1.TabIndex = 0
        '
        'TLP2
        '
        Me.TLP2.ColumnCount = 2
        Me.TLP2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP2.Controls.Add(Me.pan_Zahlen, 1, 0)
        Me.TLP2.Controls.Add(Me.TLP_Bild, 0, 0)
        Me.TLP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP2.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TLP2.Location = New System.Drawing.Point(0, 338)
        Me.TLP2.Margin = New System.Windows.Forms.Padding(0)
        Me.TLP2.Name = "TLP2"
        Me.TLP2.RowCount = 1
        Me.TLP2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP2.Size = New System.Drawing.Size(722, 141)
        Me.TLP2.TabIndex = 0
        '
        'pan_Zahlen
        '
        Me.pan_Zahlen.Controls.Add(Me.TLP3)
        Me.pan_Zahlen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pan_Zahlen.Location = New System.Drawing.Point(361, 0)
        Me.pan_Zahlen.Margin = New System.Windows.Forms.Padding(0)
        Me.pan_Zahlen.Name = "pan_Zahlen"
        Me.pan_Zahlen.Size = New System.Drawing.Size(361, 141)
        Me.pan_Zahlen.TabIndex = 0
        '
        'TLP3
        '
        Me.TLP3.ColumnCount = 2
        Me.TLP3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP3.Controls.Add(Me.Lab_ZuZahlenWert, 1, 2)
        Me.TLP3.Controls.Add(Me.Lab_ZuZahlen, 0, 2)
        Me.TLP3.Controls.Add(Me.Lab_RabattWert, 1, 1)
        Me.TLP3.Controls.Add(Me.Lab_Rabatt, 0, 1)
        Me.TLP3.Controls.Add(Me.Lab_SummeWert, 1, 0)
        Me.TLP3.Controls.Add(Me.lab_Summe, 0, 0)
        Me.TLP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP3.Font = New System.Drawing.Font("Algerian", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLP3.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TLP3.Location = New System.Drawing.Point(0, 0)
        Me.TLP3.Name = "TLP3"
        Me.TLP3.RowCount = 3
        Me.TLP3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLP3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLP3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLP3.Size = New System.Drawing.Size(361, 141)
        Me.TLP3.TabIndex = 0
        '
        'Lab_ZuZahlenWert
        '
        Me.Lab_ZuZahlenWert.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_ZuZahlenWert.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lab_ZuZahlenWert.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_ZuZahlenWert.Location = New System.Drawing.Point(180, 94)
        Me.Lab_ZuZahlenWert.Margin = New System.Windows.Forms.Padding(0)
        Me.Lab_ZuZahlenWert.Name = "Lab_ZuZahlenWert"
        Me.Lab_ZuZahlenWert.Size = New System.Drawing.Size(181, 47)
        Me.Lab_ZuZahlenWert.TabIndex = 5
        Me.Lab_ZuZahlenWert.Text = "8888,88"
        Me.Lab_ZuZahlenWert.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_ZuZahlen
        '
        Me.Lab_ZuZahlen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_ZuZahlen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lab_ZuZahlen.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_ZuZahlen.Location = New System.Drawing.Point(0, 94)
        Me.Lab_ZuZahlen.Margin = New System.Windows.Forms.Padding(0)
        Me.Lab_ZuZahlen.Name = "Lab_ZuZahlen"
        Me.Lab_ZuZahlen.Size = New System.Drawing.Size(180, 47)
        Me.Lab_ZuZahlen.TabIndex = 4
        Me.Lab_ZuZahlen.Text = "zu zahlen"
        Me.Lab_ZuZahlen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_RabattWert
        '
        Me.Lab_RabattWert.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_RabattWert.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lab_RabattWert.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_RabattWert.Location = New System.Drawing.Point(180, 47)
        Me.Lab_RabattWert.Margin = New System.Windows.Forms.Padding(0)
        Me.Lab_RabattWert.Name = "Lab_RabattWert"
        Me.Lab_RabattWert.Size = New System.Drawing.Size(181, 47)
        Me.Lab_RabattWert.TabIndex = 3
        Me.Lab_RabattWert.Text = "66,66"
        Me.Lab_RabattWert.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Rabatt
        '
        Me.Lab_Rabatt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Rabatt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lab_Rabatt.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Rabatt.Location = New System.Drawing.Point(0, 47)
        Me.Lab_Rabatt.Margin = New System.Windows.Forms.Padding(0)
        Me.Lab_Rabatt.Name = "Lab_Rabatt"
        Me.Lab_Rabatt.Size = New System.Drawing.Size(180, 47)
        Me.Lab_Rabatt.TabIndex = 2
        Me.Lab_Rabatt.Text = "Rabatt"
        Me.Lab_Rabatt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_SummeWert
        '
        Me.Lab_SummeWert.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_SummeWert.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lab_SummeWert.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_SummeWert.Location = New System.Drawing.Point(180, 0)
        Me.Lab_SummeWert.Margin = New System.Windows.Forms.Padding(0)
        Me.Lab_SummeWert.Name = "Lab_SummeWert"
        Me.Lab_SummeWert.Size = New System.Drawing.Size(181, 47)
        Me.Lab_SummeWert.TabIndex = 1
        Me.Lab_SummeWert.Text = "8765,43"
        Me.Lab_SummeWert.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lab_Summe
        '
        Me.lab_Summe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_Summe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lab_Summe.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Summe.Location = New System.Drawing.Point(0, 0)
        Me.lab_Summe.Margin = New System.Windows.Forms.Padding(0)
        Me.lab_Summe.Name = "lab_Summe"
        Me.lab_Summe.Size = New System.Drawing.Size(180, 47)
        Me.lab_Summe.TabIndex = 0
        Me.lab_Summe.Text = "Summe"
        Me.lab_Summe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TLP_Bild
        '
        Me.TLP_Bild.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_Bild.Location = New System.Drawing.Point(0, 0)
        Me.TLP_Bild.Margin = New System.Windows.Forms.Padding(0)
        Me.TLP_Bild.Name = "TLP_Bild"
        Me.TLP_Bild.Size = New System.Drawing.Size(361, 141)
        Me.TLP_Bild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.TLP_Bild.TabIndex = 1
        Me.TLP_Bild.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(722, 328)
        Me.DataGridView1.TabIndex = 1
        '
        'frm_Second1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tan
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(762, 541)
        Me.Controls.Add(Me.Pan_Ebene0)
        Me.Controls.Add(Me.Panel_Wiegen)
        Me.Name = "frm_Second1"
        Me.Text = "frm_Second"
        Me.Pan_Ebene0.ResumeLayout(False)
        Me.TLP1.ResumeLayout(False)
        Me.TLP2.ResumeLayout(False)
        Me.pan_Zahlen.ResumeLayout(False)
        Me.TLP3.ResumeLayout(False)
        CType(Me.TLP_Bild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel_Wiegen As Panel
    Friend WithEvents Pan_Ebene0 As Panel
    Friend WithEvents TLP1 As TableLayoutPanel
    Friend WithEvents TLP2 As TableLayoutPanel
    Friend WithEvents pan_Zahlen As Panel
    Friend WithEvents TLP_Bild As PictureBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents TLP3 As TableLayoutPanel
    Friend WithEvents Lab_ZuZahlenWert As Label
    Friend WithEvents Lab_ZuZahlen As Label
    Friend WithEvents Lab_RabattWert As Label
    Friend WithEvents Lab_Rabatt As Label
    Friend WithEvents Lab_SummeWert As Label
    Friend WithEvents lab_Summe As Label
End Class
