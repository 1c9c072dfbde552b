<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpis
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
        Me.txtOpis = New System.Windows.Forms.TextBox()
        Me.btnPowrót = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtOpis
        '
        Me.txtOpis.BackColor = System.Drawing.Color.SeaShell
        Me.txtOpis.Location = New System.Drawing.Point(17, 17)
        Me.txtOpis.Multiline = True
        Me.txtOpis.Name = "txtOpis"
        Me.txtOpis.ReadOnly = True
        Me.txtOpis.Size = New System.Drawing.Size(498, 230)
        Me.txtOpis.TabIndex = 0
        Me.txtOpis.TabStop = False
        Me.txtOpis.Text = "Kalkulator wynagrodzeń zawiera:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "- przeliczenie wynagrodzenia brutto na netto oraz netto na brutto," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "- koszty pracodawcy: składki ZUS, ubezpieczenie wypadkowe, Fundusz Pracy i FGŚP," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "- roczne ograniczenie podstawy składek emerytalno-rentowych," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "- zwolnienie z podatku dla osób do 26 roku życia," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "- wynagrodzenie za niepełny miesiąc pracy," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "- sprawdzenie obowiązku opłacania składek na FP i FGŚP na podstawie numeru PESEL," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "- wydruk listy płac."
        '
        'btnPowrót
        '
        Me.btnPowrót.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPowrót.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnPowrót.Location = New System.Drawing.Point(399, 263)
        Me.btnPowrót.Name = "btnPowrót"
        Me.btnPowrót.Size = New System.Drawing.Size(116, 26)
        Me.btnPowrót.TabIndex = 1
        Me.btnPowrót.Text = "Powrót"
        Me.btnPowrót.UseVisualStyleBackColor = True
        '
        'frmOpis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(532, 305)
        Me.Controls.Add(Me.btnPowrót)
        Me.Controls.Add(Me.txtOpis)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmOpis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inne produkty"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtOpis As System.Windows.Forms.TextBox
    Friend WithEvents btnPowrót As System.Windows.Forms.Button
End Class
