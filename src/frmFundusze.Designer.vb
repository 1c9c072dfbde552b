<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFundusze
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
        Me.LblDataUrodzeniaTekst = New System.Windows.Forms.Label()
        Me.LblPeselTekst = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPesel = New System.Windows.Forms.TextBox()
        Me.LblDataUrodzenia = New System.Windows.Forms.Label()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.LblPłeć = New System.Windows.Forms.Label()
        Me.GrbPesel = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblWiekTekst = New System.Windows.Forms.Label()
        Me.LblWiek = New System.Windows.Forms.Label()
        Me.lblWiekNaDzieńWyliczenia = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblDataDzisiejsza = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chbBezrobotna = New System.Windows.Forms.CheckBox()
        Me.chbZatrudnienieUP = New System.Windows.Forms.CheckBox()
        Me.chbUrlop = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblOpisWyboru = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblWyliczenieTekst = New System.Windows.Forms.Label()
        Me.dtpWyliczenie = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblFGŚP = New System.Windows.Forms.Label()
        Me.LblFunduszPracy = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblFunduszeOpis = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lblKryteriumSpełnione = New System.Windows.Forms.Label()
        Me.lblDo = New System.Windows.Forms.Label()
        Me.lblOd = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnPowrót = New System.Windows.Forms.Button()
        Me.GrbPesel.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblDataUrodzeniaTekst
        '
        Me.LblDataUrodzeniaTekst.Location = New System.Drawing.Point(10, 51)
        Me.LblDataUrodzeniaTekst.Name = "LblDataUrodzeniaTekst"
        Me.LblDataUrodzeniaTekst.Size = New System.Drawing.Size(88, 23)
        Me.LblDataUrodzeniaTekst.TabIndex = 1
        Me.LblDataUrodzeniaTekst.Text = "Data urodzenia:"
        Me.LblDataUrodzeniaTekst.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblPeselTekst
        '
        Me.LblPeselTekst.Location = New System.Drawing.Point(9, 21)
        Me.LblPeselTekst.Name = "LblPeselTekst"
        Me.LblPeselTekst.Size = New System.Drawing.Size(42, 23)
        Me.LblPeselTekst.TabIndex = 0
        Me.LblPeselTekst.Text = "Pesel:"
        Me.LblPeselTekst.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(9, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Płeć:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPesel
        '
        Me.txtPesel.AcceptsTab = True
        Me.txtPesel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPesel.Location = New System.Drawing.Point(96, 23)
        Me.txtPesel.MaxLength = 11
        Me.txtPesel.Name = "txtPesel"
        Me.txtPesel.Size = New System.Drawing.Size(115, 21)
        Me.txtPesel.TabIndex = 0
        Me.txtPesel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblDataUrodzenia
        '
        Me.LblDataUrodzenia.Location = New System.Drawing.Point(93, 51)
        Me.LblDataUrodzenia.Name = "LblDataUrodzenia"
        Me.LblDataUrodzenia.Size = New System.Drawing.Size(118, 23)
        Me.LblDataUrodzenia.TabIndex = 2
        Me.LblDataUrodzenia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(218, 23)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(43, 21)
        Me.BtnOK.TabIndex = 7
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'LblPłeć
        '
        Me.LblPłeć.Location = New System.Drawing.Point(106, 75)
        Me.LblPłeć.Name = "LblPłeć"
        Me.LblPłeć.Size = New System.Drawing.Size(105, 23)
        Me.LblPłeć.TabIndex = 4
        Me.LblPłeć.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrbPesel
        '
        Me.GrbPesel.Controls.Add(Me.LblPłeć)
        Me.GrbPesel.Controls.Add(Me.BtnOK)
        Me.GrbPesel.Controls.Add(Me.LblDataUrodzenia)
        Me.GrbPesel.Controls.Add(Me.txtPesel)
        Me.GrbPesel.Controls.Add(Me.Label1)
        Me.GrbPesel.Controls.Add(Me.LblPeselTekst)
        Me.GrbPesel.Controls.Add(Me.LblDataUrodzeniaTekst)
        Me.GrbPesel.Location = New System.Drawing.Point(9, 64)
        Me.GrbPesel.Name = "GrbPesel"
        Me.GrbPesel.Size = New System.Drawing.Size(270, 101)
        Me.GrbPesel.TabIndex = 92
        Me.GrbPesel.TabStop = False
        Me.GrbPesel.Text = "Numer Pesel"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(212, 23)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Wiek na dzień wyliczenia Funduszy:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblWiekTekst
        '
        Me.LblWiekTekst.Location = New System.Drawing.Point(16, 45)
        Me.LblWiekTekst.Name = "LblWiekTekst"
        Me.LblWiekTekst.Size = New System.Drawing.Size(129, 23)
        Me.LblWiekTekst.TabIndex = 5
        Me.LblWiekTekst.Text = "Wiek na dzień dzisiejszy:"
        Me.LblWiekTekst.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblWiek
        '
        Me.LblWiek.Location = New System.Drawing.Point(226, 45)
        Me.LblWiek.Name = "LblWiek"
        Me.LblWiek.Size = New System.Drawing.Size(171, 23)
        Me.LblWiek.TabIndex = 6
        Me.LblWiek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWiekNaDzieńWyliczenia
        '
        Me.lblWiekNaDzieńWyliczenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWiekNaDzieńWyliczenia.Location = New System.Drawing.Point(224, 69)
        Me.lblWiekNaDzieńWyliczenia.Name = "lblWiekNaDzieńWyliczenia"
        Me.lblWiekNaDzieńWyliczenia.Size = New System.Drawing.Size(173, 23)
        Me.lblWiekNaDzieńWyliczenia.TabIndex = 9
        Me.lblWiekNaDzieńWyliczenia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 23)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Dzisiejsza data:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDataDzisiejsza
        '
        Me.lblDataDzisiejsza.Location = New System.Drawing.Point(226, 21)
        Me.lblDataDzisiejsza.Name = "lblDataDzisiejsza"
        Me.lblDataDzisiejsza.Size = New System.Drawing.Size(171, 23)
        Me.lblDataDzisiejsza.TabIndex = 11
        Me.lblDataDzisiejsza.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblDataDzisiejsza)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.lblWiekNaDzieńWyliczenia)
        Me.GroupBox3.Controls.Add(Me.LblWiek)
        Me.GroupBox3.Controls.Add(Me.LblWiekTekst)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Location = New System.Drawing.Point(291, 64)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(417, 101)
        Me.GroupBox3.TabIndex = 94
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Wiek pracownika"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chbBezrobotna)
        Me.GroupBox6.Controls.Add(Me.chbZatrudnienieUP)
        Me.GroupBox6.Controls.Add(Me.chbUrlop)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 51)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(672, 140)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        '
        'chbBezrobotna
        '
        Me.chbBezrobotna.AutoSize = True
        Me.chbBezrobotna.Location = New System.Drawing.Point(17, 104)
        Me.chbBezrobotna.Name = "chbBezrobotna"
        Me.chbBezrobotna.Size = New System.Drawing.Size(113, 17)
        Me.chbBezrobotna.TabIndex = 11
        Me.chbBezrobotna.Text = "Osoba bezrobotna"
        Me.chbBezrobotna.UseVisualStyleBackColor = True
        '
        'chbZatrudnienieUP
        '
        Me.chbZatrudnienieUP.AutoSize = True
        Me.chbZatrudnienieUP.Location = New System.Drawing.Point(17, 66)
        Me.chbZatrudnienieUP.Name = "chbZatrudnienieUP"
        Me.chbZatrudnienieUP.Size = New System.Drawing.Size(111, 17)
        Me.chbZatrudnienieUP.TabIndex = 10
        Me.chbZatrudnienieUP.Text = "Zatrudnienie z UP"
        Me.chbZatrudnienieUP.UseVisualStyleBackColor = True
        '
        'chbUrlop
        '
        Me.chbUrlop.AutoSize = True
        Me.chbUrlop.Location = New System.Drawing.Point(17, 28)
        Me.chbUrlop.Name = "chbUrlop"
        Me.chbUrlop.Size = New System.Drawing.Size(108, 17)
        Me.chbUrlop.TabIndex = 9
        Me.chbUrlop.Text = "Powrót po urlopie"
        Me.chbUrlop.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblOpisWyboru)
        Me.GroupBox7.Location = New System.Drawing.Point(158, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(514, 140)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        '
        'lblOpisWyboru
        '
        Me.lblOpisWyboru.Location = New System.Drawing.Point(15, 13)
        Me.lblOpisWyboru.Name = "lblOpisWyboru"
        Me.lblOpisWyboru.Size = New System.Drawing.Size(493, 118)
        Me.lblOpisWyboru.TabIndex = 7
        Me.lblOpisWyboru.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblWyliczenieTekst)
        Me.GroupBox8.Controls.Add(Me.dtpWyliczenie)
        Me.GroupBox8.Location = New System.Drawing.Point(170, 14)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(514, 45)
        Me.GroupBox8.TabIndex = 10
        Me.GroupBox8.TabStop = False
        '
        'lblWyliczenieTekst
        '
        Me.lblWyliczenieTekst.Location = New System.Drawing.Point(16, 16)
        Me.lblWyliczenieTekst.Name = "lblWyliczenieTekst"
        Me.lblWyliczenieTekst.Size = New System.Drawing.Size(277, 19)
        Me.lblWyliczenieTekst.TabIndex = 7
        Me.lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"
        Me.lblWyliczenieTekst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpWyliczenie
        '
        Me.dtpWyliczenie.Location = New System.Drawing.Point(299, 15)
        Me.dtpWyliczenie.Name = "dtpWyliczenie"
        Me.dtpWyliczenie.Size = New System.Drawing.Size(200, 20)
        Me.dtpWyliczenie.TabIndex = 4
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox8)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 171)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(699, 197)
        Me.GroupBox5.TabIndex = 95
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Data wyliczenia Funduszy i kryteria"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblFGŚP)
        Me.GroupBox1.Controls.Add(Me.LblFunduszPracy)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 86)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wyliczenie"
        '
        'lblFGŚP
        '
        Me.lblFGŚP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFGŚP.Location = New System.Drawing.Point(145, 48)
        Me.lblFGŚP.Name = "lblFGŚP"
        Me.lblFGŚP.Size = New System.Drawing.Size(79, 23)
        Me.lblFGŚP.TabIndex = 7
        Me.lblFGŚP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblFunduszPracy
        '
        Me.LblFunduszPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblFunduszPracy.Location = New System.Drawing.Point(145, 25)
        Me.LblFunduszPracy.Name = "LblFunduszPracy"
        Me.LblFunduszPracy.Size = New System.Drawing.Size(79, 23)
        Me.LblFunduszPracy.TabIndex = 6
        Me.LblFunduszPracy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(35, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "F G Ś P"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Fundusz Pracy"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblFunduszeOpis)
        Me.GroupBox4.Location = New System.Drawing.Point(283, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(402, 86)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Objaśnienia"
        '
        'lblFunduszeOpis
        '
        Me.lblFunduszeOpis.Location = New System.Drawing.Point(15, 16)
        Me.lblFunduszeOpis.Name = "lblFunduszeOpis"
        Me.lblFunduszeOpis.Size = New System.Drawing.Size(366, 67)
        Me.lblFunduszeOpis.TabIndex = 6
        Me.lblFunduszeOpis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lblKryteriumSpełnione)
        Me.GroupBox11.Controls.Add(Me.lblDo)
        Me.GroupBox11.Controls.Add(Me.lblOd)
        Me.GroupBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupBox11.Location = New System.Drawing.Point(13, 106)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(672, 83)
        Me.GroupBox11.TabIndex = 7
        Me.GroupBox11.TabStop = False
        '
        'lblKryteriumSpełnione
        '
        Me.lblKryteriumSpełnione.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.lblKryteriumSpełnione.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKryteriumSpełnione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKryteriumSpełnione.Location = New System.Drawing.Point(8, 24)
        Me.lblKryteriumSpełnione.Name = "lblKryteriumSpełnione"
        Me.lblKryteriumSpełnione.Size = New System.Drawing.Size(242, 23)
        Me.lblKryteriumSpełnione.TabIndex = 10
        Me.lblKryteriumSpełnione.Text = "Okres zwolnienia z opłacania Funduszy:"
        Me.lblKryteriumSpełnione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDo
        '
        Me.lblDo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDo.Location = New System.Drawing.Point(267, 53)
        Me.lblDo.Name = "lblDo"
        Me.lblDo.Size = New System.Drawing.Size(183, 18)
        Me.lblDo.TabIndex = 8
        Me.lblDo.Text = "do:"
        Me.lblDo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOd
        '
        Me.lblOd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOd.Location = New System.Drawing.Point(267, 26)
        Me.lblOd.Name = "lblOd"
        Me.lblOd.Size = New System.Drawing.Size(218, 18)
        Me.lblOd.TabIndex = 7
        Me.lblOd.Text = "od:"
        Me.lblOd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightSalmon
        Me.GroupBox2.Controls.Add(Me.GroupBox11)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 374)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(699, 200)
        Me.GroupBox2.TabIndex = 93
        Me.GroupBox2.TabStop = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(87, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(542, 23)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "Sprawdź konieczność naliczania Funduszy za pracownika"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPowrót
        '
        Me.btnPowrót.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPowrót.Location = New System.Drawing.Point(310, 601)
        Me.btnPowrót.Name = "btnPowrót"
        Me.btnPowrót.Size = New System.Drawing.Size(96, 26)
        Me.btnPowrót.TabIndex = 97
        Me.btnPowrót.Text = "Powrót"
        Me.btnPowrót.UseVisualStyleBackColor = True
        '
        'frmFundusze
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(716, 647)
        Me.Controls.Add(Me.btnPowrót)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GrbPesel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFundusze"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kryterium naliczania FP i FGŚP"
        Me.GrbPesel.ResumeLayout(False)
        Me.GrbPesel.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LblDataUrodzeniaTekst As System.Windows.Forms.Label
    Friend WithEvents LblPeselTekst As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPesel As System.Windows.Forms.TextBox
    Friend WithEvents LblDataUrodzenia As System.Windows.Forms.Label
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents LblPłeć As System.Windows.Forms.Label
    Friend WithEvents GrbPesel As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LblWiekTekst As System.Windows.Forms.Label
    Friend WithEvents LblWiek As System.Windows.Forms.Label
    Friend WithEvents lblWiekNaDzieńWyliczenia As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblDataDzisiejsza As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chbBezrobotna As System.Windows.Forms.CheckBox
    Friend WithEvents chbZatrudnienieUP As System.Windows.Forms.CheckBox
    Friend WithEvents chbUrlop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblOpisWyboru As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblWyliczenieTekst As System.Windows.Forms.Label
    Friend WithEvents dtpWyliczenie As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblFGŚP As System.Windows.Forms.Label
    Friend WithEvents LblFunduszPracy As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblFunduszeOpis As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents lblKryteriumSpełnione As System.Windows.Forms.Label
    Friend WithEvents lblDo As System.Windows.Forms.Label
    Friend WithEvents lblOd As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnPowrót As System.Windows.Forms.Button
End Class
