<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_FarbDialog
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
        Me.pan_Color = New System.Windows.Forms.Panel()
        Me.pan_Dock1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pan_Summe = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pan_Edit = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cb_Farben = New System.Windows.Forms.ComboBox()
        Me.pan_Color.SuspendLayout()
        Me.pan_Dock1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pan_Summe.SuspendLayout()
        Me.pan_Edit.SuspendLayout()
        Me.SuspendLayout()
        '
        'pan_Color
        '
        Me.pan_Color.BackColor = System.Drawing.SystemColors.Control
        Me.pan_Color.Controls.Add(Me.pan_Dock1)
        Me.pan_Color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pan_Color.Location = New System.Drawing.Point(0, 0)
        Me.pan_Color.Margin = New System.Windows.Forms.Padding(0)
        Me.pan_Color.Name = "pan_Color"
        Me.pan_Color.Padding = New System.Windows.Forms.Padding(20)
        Me.pan_Color.Size = New System.Drawing.Size(536, 371)
        Me.pan_Color.TabIndex = 0
        '
        'pan_Dock1
        '
        Me.pan_Dock1.Controls.Add(Me.Panel2)
        Me.pan_Dock1.Controls.Add(Me.Panel1)
        Me.pan_Dock1.Controls.Add(Me.pan_Summe)
        Me.pan_Dock1.Controls.Add(Me.pan_Edit)
        Me.pan_Dock1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pan_Dock1.Location = New System.Drawing.Point(20, 20)
        Me.pan_Dock1.Margin = New System.Windows.Forms.Padding(0)
        Me.pan_Dock1.Name = "pan_Dock1"
        Me.pan_Dock1.Size = New System.Drawing.Size(496, 331)
        Me.pan_Dock1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 262)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(496, 54)
        Me.Panel2.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(261, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(5)
        Me.Label6.Size = New System.Drawing.Size(235, 54)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "81,39"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(5)
        Me.Label3.Size = New System.Drawing.Size(261, 54)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "zu zahlen"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 208)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(496, 54)
        Me.Panel1.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(261, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(5)
        Me.Label5.Size = New System.Drawing.Size(235, 54)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "7,60"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(5)
        Me.Label2.Size = New System.Drawing.Size(261, 54)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Rabatt"
        '
        'pan_Summe
        '
        Me.pan_Summe.Controls.Add(Me.Label4)
        Me.pan_Summe.Controls.Add(Me.Label1)
        Me.pan_Summe.Dock = System.Windows.Forms.DockStyle.Top
        Me.pan_Summe.Location = New System.Drawing.Point(0, 154)
        Me.pan_Summe.Name = "pan_Summe"
        Me.pan_Summe.Size = New System.Drawing.Size(496, 54)
        Me.pan_Summe.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(261, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(5)
        Me.Label4.Size = New System.Drawing.Size(235, 54)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "88,99"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(5)
        Me.Label1.Size = New System.Drawing.Size(261, 54)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Summe"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pan_Edit
        '
        Me.pan_Edit.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pan_Edit.Controls.Add(Me.Button2)
        Me.pan_Edit.Controls.Add(Me.btn_OK)
        Me.pan_Edit.Controls.Add(Me.Button1)
        Me.pan_Edit.Controls.Add(Me.Label7)
        Me.pan_Edit.Controls.Add(Me.cb_Farben)
        Me.pan_Edit.Dock = System.Windows.Forms.DockStyle.Top
        Me.pan_Edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pan_Edit.Location = New System.Drawing.Point(0, 0)
        Me.pan_Edit.Name = "pan_Edit"
        Me.pan_Edit.Size = New System.Drawing.Size(496, 154)
        Me.pan_Edit.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(36, 103)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(141, 34)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "abbrechen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btn_OK
        '
        Me.btn_OK.Location = New System.Drawing.Point(287, 103)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(141, 34)
        Me.btn_OK.TabIndex = 7
        Me.btn_OK.Text = "übernehmen"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(287, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(157, 35)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "manuelle Farbauswahl"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(33, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 16)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Farbe"
        '
        'cb_Farben
        '
        Me.cb_Farben.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_Farben.FormattingEnabled = True
        Me.cb_Farben.Location = New System.Drawing.Point(87, 42)
        Me.cb_Farben.MaxDropDownItems = 14
        Me.cb_Farben.Name = "cb_Farben"
        Me.cb_Farben.Size = New System.Drawing.Size(341, 24)
        Me.cb_Farben.TabIndex = 4
        '
        'frm_FarbDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(536, 371)
        Me.Controls.Add(Me.pan_Color)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_FarbDialog"
        Me.Text = "frm_FarbDialog"
        Me.pan_Color.ResumeLayout(False)
        Me.pan_Dock1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pan_Summe.ResumeLayout(False)
        Me.pan_Edit.ResumeLayout(False)
        Me.pan_Edit.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pan_Color As Panel
    Friend WithEvents pan_Dock1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents pan_Summe As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents pan_Edit As Panel
    Friend WithEvents cb_Farben As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents btn_OK As Button
    Friend WithEvents Button2 As Button
End Class
