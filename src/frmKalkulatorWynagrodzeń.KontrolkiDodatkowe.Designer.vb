Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control is declared WithEvents so that Handles clauses in this partial class can attach
    ''' its event handlers. Assigning a new control to one of these fields unhooks the handlers from
    ''' the old instance and hooks them to the new one.
    ''' </summary>
    Friend WithEvents txtSumaWszystkichPracodawców As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents btnInneProdukty As System.Windows.Forms.Button
    Friend WithEvents btnSprawdzFundusze As System.Windows.Forms.Button
    Friend WithEvents lblPodstawChorobowych As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawER As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents lblKUP As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaFunduszy As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lblAktywnyRok As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaWypadkowaPracodawcy As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaERPracodawcy As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents btnWydruk As System.Windows.Forms.Button
    ''' <summary>
    ''' Radio buttons exclude each other only within the same parent container, so which of these
    ''' act as alternatives depends on where they are placed.
    ''' </summary>
    Friend WithEvents rdbBrak As System.Windows.Forms.RadioButton
    Friend WithEvents lblKwotaZmniejszającaPodatek As System.Windows.Forms.Label
    Friend WithEvents btnNiepełnyMiesiąc As System.Windows.Forms.Button
    Friend WithEvents chb26Lat As System.Windows.Forms.CheckBox
    Friend WithEvents lblPodatekHipotetyczny As System.Windows.Forms.Label
    Friend WithEvents lblHipotetyczny As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblZdrowotneOgraniczone As System.Windows.Forms.Label
    Friend WithEvents lblPodatekOgraniczony As System.Windows.Forms.Label
    Friend WithEvents lblZdrowotneOdliczOgraniczone As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents chbPrzekroczenieLimitu As System.Windows.Forms.CheckBox
    Friend WithEvents rdbStawka1775 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbStawka17 As System.Windows.Forms.RadioButton
    Friend WithEvents chbKUPNowe2019 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox

End Class
