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
        Me.lstLista = New System.Windows.Forms.ListBox()
        Me.btnDrukuj = New System.Windows.Forms.Button()
        Me.btnPowrót = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SuspendLayout()
        '
        'lstLista
        '
        Me.lstLista.Location = New System.Drawing.Point(17, 17)
        Me.lstLista.Name = "lstLista"
        Me.lstLista.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lstLista.Size = New System.Drawing.Size(498, 368)
        Me.lstLista.TabIndex = 0
        '
        'btnDrukuj
        '
        Me.btnDrukuj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnDrukuj.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnDrukuj.Location = New System.Drawing.Point(399, 399)
        Me.btnDrukuj.Name = "btnDrukuj"
        Me.btnDrukuj.Size = New System.Drawing.Size(116, 26)
        Me.btnDrukuj.TabIndex = 1
        Me.btnDrukuj.Text = "Drukuj"
        Me.btnDrukuj.UseVisualStyleBackColor = True
        '
        'btnPowrót
        '
        Me.btnPowrót.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPowrót.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnPowrót.Location = New System.Drawing.Point(17, 399)
        Me.btnPowrót.Name = "btnPowrót"
        Me.btnPowrót.Size = New System.Drawing.Size(116, 26)
        Me.btnPowrót.TabIndex = 2
        Me.btnPowrót.Text = "Powrót"
        Me.btnPowrót.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "Lista płac"
        '
        'frmWydruk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(532, 441)
        Me.Controls.Add(Me.btnPowrót)
        Me.Controls.Add(Me.btnDrukuj)
        Me.Controls.Add(Me.lstLista)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmWydruk"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista płac"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstLista As System.Windows.Forms.ListBox
    Friend WithEvents btnDrukuj As System.Windows.Forms.Button
    Friend WithEvents btnPowrót As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
