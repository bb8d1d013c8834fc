<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWydruk
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTytuł = New System.Windows.Forms.Label()
        Me.lblOpisy = New System.Windows.Forms.Label()
        Me.lblKwoty = New System.Windows.Forms.Label()
        Me.btnDrukuj = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.SuspendLayout()
        '
        'lblTytuł
        '
        Me.lblTytuł.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTytuł.Location = New System.Drawing.Point(12, 9)
        Me.lblTytuł.Name = "lblTytuł"
        Me.lblTytuł.Size = New System.Drawing.Size(360, 30)
        Me.lblTytuł.TabIndex = 0
        Me.lblTytuł.Text = "Rachunek do umowy cywilnoprawnej"
        '
        'lblOpisy
        '
        Me.lblOpisy.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOpisy.Location = New System.Drawing.Point(12, 50)
        Me.lblOpisy.Name = "lblOpisy"
        Me.lblOpisy.Size = New System.Drawing.Size(260, 150)
        Me.lblOpisy.TabIndex = 1
        Me.lblOpisy.Text = "Wynagrodzenie brutto:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "KUP:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "Dochód:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "Suma ubezpieczeń społecznych:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "Ubezpieczenie zdrowotne:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "Zaliczka na podatek dochodowy:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "Do wypłaty:"
        '
        'lblKwoty
        '
        Me.lblKwoty.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKwoty.Location = New System.Drawing.Point(272, 50)
        Me.lblKwoty.Name = "lblKwoty"
        Me.lblKwoty.Size = New System.Drawing.Size(100, 150)
        Me.lblKwoty.TabIndex = 2
        Me.lblKwoty.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnDrukuj
        '
        Me.btnDrukuj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnDrukuj.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnDrukuj.Location = New System.Drawing.Point(246, 212)
        Me.btnDrukuj.Name = "btnDrukuj"
        Me.btnDrukuj.Size = New System.Drawing.Size(126, 24)
        Me.btnDrukuj.TabIndex = 3
        Me.btnDrukuj.Text = "Drukuj"
        Me.btnDrukuj.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "Rachunek"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        '
        'frmWydruk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(384, 248)
        Me.Controls.Add(Me.btnDrukuj)
        Me.Controls.Add(Me.lblKwoty)
        Me.Controls.Add(Me.lblOpisy)
        Me.Controls.Add(Me.lblTytuł)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmWydruk"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wydruk Rachunku"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTytuł As System.Windows.Forms.Label
    Friend WithEvents lblOpisy As System.Windows.Forms.Label
    Friend WithEvents lblKwoty As System.Windows.Forms.Label
    Friend WithEvents btnDrukuj As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
End Class
