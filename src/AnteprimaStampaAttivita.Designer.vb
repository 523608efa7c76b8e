<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AnteprimaStampaAttivita
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents deltan As System.Windows.Forms.Label
    Friend WithEvents deltaq2 As System.Windows.Forms.Label
    Friend WithEvents deltaq1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents punto1 As System.Windows.Forms.Label
    Friend WithEvents f As System.Windows.Forms.Label
    Friend WithEvents qf As System.Windows.Forms.Label
    Friend WithEvents uguale As System.Windows.Forms.Label
    Friend WithEvents fd As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents q1 As System.Windows.Forms.Label
    Friend WithEvents q2 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Valoreqf As System.Windows.Forms.Label
    Friend WithEvents lbldq1 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents lbldq2 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txtValoreQfLegno As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblLegno As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtTotFormula As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtdq2 As System.Windows.Forms.Label
    Friend WithEvents Valoreqf1 As System.Windows.Forms.Label
    Friend WithEvents dq2 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtFattProt As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt10 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt9 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt8 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt7 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt6 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt5 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt4 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt3 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt1 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt2 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.deltan = New System.Windows.Forms.Label
        Me.deltaq2 = New System.Windows.Forms.Label
        Me.deltaq1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.punto1 = New System.Windows.Forms.Label
        Me.f = New System.Windows.Forms.Label
        Me.qf = New System.Windows.Forms.Label
        Me.uguale = New System.Windows.Forms.Label
        Me.fd = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.q1 = New System.Windows.Forms.Label
        Me.q2 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Valoreqf = New System.Windows.Forms.Label
        Me.lbldq1 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.lbldq2 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtValoreQfLegno = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.lblLegno = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtTotFormula = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtdq2 = New System.Windows.Forms.Label
        Me.Valoreqf1 = New System.Windows.Forms.Label
        Me.dq2 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtFattProt = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.lblFattProt10 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.lblFattProt9 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.lblFattProt8 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.lblFattProt7 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.lblFattProt6 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.lblFattProt5 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.lblFattProt4 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.lblFattProt3 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.lblFattProt1 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.lblFattProt2 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.lblTipologia = New System.Windows.Forms.Label
        Me.lblCarIncSpecif = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.lblFrattile = New System.Windows.Forms.Label
        Me.lblArea = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.lblSuperficie = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.lblDescrClasseRischio2 = New System.Windows.Forms.Label
        Me.lblClasseRischio2 = New System.Windows.Forms.Label
        Me.cmdChiudi = New System.Windows.Forms.Button
        Me.cmdIndietro = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.lblVelCarbLegno = New System.Windows.Forms.Label
        Me.lblAreaLegno = New System.Windows.Forms.Label
        Me.lblSIoNO = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.lblLegnoCar = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.lblAreaProtetta = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.lblClasse = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 12)
        Me.Label20.Name = "Label20"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(202, 12)
        Me.Label7.Name = "Label7"
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(392, 12)
        Me.Label9.Name = "Label9"
        Me.deltan.AutoSize = True
        Me.deltan.Location = New System.Drawing.Point(582, 12)
        Me.deltan.Name = "deltan"
        Me.deltaq2.AutoSize = True
        Me.deltaq2.Location = New System.Drawing.Point(772, 12)
        Me.deltaq2.Name = "deltaq2"
        Me.deltaq1.AutoSize = True
        Me.deltaq1.Location = New System.Drawing.Point(12, 32)
        Me.deltaq1.Name = "deltaq1"
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(202, 32)
        Me.Label12.Name = "Label12"
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(392, 32)
        Me.Label10.Name = "Label10"
        Me.punto1.AutoSize = True
        Me.punto1.Location = New System.Drawing.Point(582, 32)
        Me.punto1.Name = "punto1"
        Me.f.AutoSize = True
        Me.f.Location = New System.Drawing.Point(772, 32)
        Me.f.Name = "f"
        Me.qf.AutoSize = True
        Me.qf.Location = New System.Drawing.Point(12, 52)
        Me.qf.Name = "qf"
        Me.uguale.AutoSize = True
        Me.uguale.Location = New System.Drawing.Point(202, 52)
        Me.uguale.Name = "uguale"
        Me.fd.AutoSize = True
        Me.fd.Location = New System.Drawing.Point(392, 52)
        Me.fd.Name = "fd"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(582, 52)
        Me.Label2.Name = "Label2"
        Me.q1.AutoSize = True
        Me.q1.Location = New System.Drawing.Point(772, 52)
        Me.q1.Name = "q1"
        Me.q2.AutoSize = True
        Me.q2.Location = New System.Drawing.Point(12, 72)
        Me.q2.Name = "q2"
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(202, 72)
        Me.Label54.Name = "Label54"
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(392, 72)
        Me.Label55.Name = "Label55"
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(582, 72)
        Me.Label56.Name = "Label56"
        Me.Valoreqf.AutoSize = True
        Me.Valoreqf.Location = New System.Drawing.Point(772, 72)
        Me.Valoreqf.Name = "Valoreqf"
        Me.lbldq1.AutoSize = True
        Me.lbldq1.Location = New System.Drawing.Point(12, 92)
        Me.lbldq1.Name = "lbldq1"
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(202, 92)
        Me.Label59.Name = "Label59"
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(392, 92)
        Me.Label60.Name = "Label60"
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(582, 92)
        Me.Label61.Name = "Label61"
        Me.lbldq2.AutoSize = True
        Me.lbldq2.Location = New System.Drawing.Point(772, 92)
        Me.lbldq2.Name = "lbldq2"
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(12, 112)
        Me.Label63.Name = "Label63"
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(202, 112)
        Me.Label64.Name = "Label64"
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(392, 112)
        Me.Label65.Name = "Label65"
        Me.txtValoreQfLegno.AutoSize = True
        Me.txtValoreQfLegno.Location = New System.Drawing.Point(582, 112)
        Me.txtValoreQfLegno.Name = "txtValoreQfLegno"
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(772, 112)
        Me.Label104.Name = "Label104"
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(12, 132)
        Me.Label105.Name = "Label105"
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(202, 132)
        Me.Label106.Name = "Label106"
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(392, 132)
        Me.Label49.Name = "Label49"
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(582, 132)
        Me.Label32.Name = "Label32"
        Me.lblLegno.AutoSize = True
        Me.lblLegno.Location = New System.Drawing.Point(772, 132)
        Me.lblLegno.Name = "lblLegno"
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(12, 152)
        Me.Label48.Name = "Label48"
        Me.txtTotFormula.AutoSize = True
        Me.txtTotFormula.Location = New System.Drawing.Point(202, 152)
        Me.txtTotFormula.Name = "txtTotFormula"
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(392, 152)
        Me.Label34.Name = "Label34"
        Me.txtdq2.AutoSize = True
        Me.txtdq2.Location = New System.Drawing.Point(582, 152)
        Me.txtdq2.Name = "txtdq2"
        Me.Valoreqf1.AutoSize = True
        Me.Valoreqf1.Location = New System.Drawing.Point(772, 152)
        Me.Valoreqf1.Name = "Valoreqf1"
        Me.dq2.AutoSize = True
        Me.dq2.Location = New System.Drawing.Point(12, 172)
        Me.dq2.Name = "dq2"
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(202, 172)
        Me.Label35.Name = "Label35"
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(392, 172)
        Me.Label37.Name = "Label37"
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(582, 172)
        Me.Label38.Name = "Label38"
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(772, 172)
        Me.Label39.Name = "Label39"
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(12, 192)
        Me.Label40.Name = "Label40"
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(202, 192)
        Me.Label41.Name = "Label41"
        Me.txtFattProt.AutoSize = True
        Me.txtFattProt.Location = New System.Drawing.Point(392, 192)
        Me.txtFattProt.Name = "txtFattProt"
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(582, 192)
        Me.Label66.Name = "Label66"
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(772, 192)
        Me.Label46.Name = "Label46"
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(12, 212)
        Me.Label44.Name = "Label44"
        Me.lblFattProt10.AutoSize = True
        Me.lblFattProt10.Location = New System.Drawing.Point(202, 212)
        Me.lblFattProt10.Name = "lblFattProt10"
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(392, 212)
        Me.Label43.Name = "Label43"
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(582, 212)
        Me.Label45.Name = "Label45"
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(772, 212)
        Me.Label22.Name = "Label22"
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 232)
        Me.Label19.Name = "Label19"
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(202, 232)
        Me.Label28.Name = "Label28"
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(392, 232)
        Me.Label26.Name = "Label26"
        Me.lblFattProt9.AutoSize = True
        Me.lblFattProt9.Location = New System.Drawing.Point(582, 232)
        Me.lblFattProt9.Name = "lblFattProt9"
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(772, 232)
        Me.Label99.Name = "Label99"
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(12, 252)
        Me.Label100.Name = "Label100"
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(202, 252)
        Me.Label101.Name = "Label101"
        Me.lblFattProt8.AutoSize = True
        Me.lblFattProt8.Location = New System.Drawing.Point(392, 252)
        Me.lblFattProt8.Name = "lblFattProt8"
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(582, 252)
        Me.Label95.Name = "Label95"
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(772, 252)
        Me.Label96.Name = "Label96"
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(12, 272)
        Me.Label97.Name = "Label97"
        Me.lblFattProt7.AutoSize = True
        Me.lblFattProt7.Location = New System.Drawing.Point(202, 272)
        Me.lblFattProt7.Name = "lblFattProt7"
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(392, 272)
        Me.Label91.Name = "Label91"
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(582, 272)
        Me.Label92.Name = "Label92"
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(772, 272)
        Me.Label93.Name = "Label93"
        Me.lblFattProt6.AutoSize = True
        Me.lblFattProt6.Location = New System.Drawing.Point(12, 292)
        Me.lblFattProt6.Name = "lblFattProt6"
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(202, 292)
        Me.Label87.Name = "Label87"
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(392, 292)
        Me.Label88.Name = "Label88"
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(582, 292)
        Me.Label89.Name = "Label89"
        Me.lblFattProt5.AutoSize = True
        Me.lblFattProt5.Location = New System.Drawing.Point(772, 292)
        Me.lblFattProt5.Name = "lblFattProt5"
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(12, 312)
        Me.Label83.Name = "Label83"
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(202, 312)
        Me.Label84.Name = "Label84"
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(392, 312)
        Me.Label85.Name = "Label85"
        Me.lblFattProt4.AutoSize = True
        Me.lblFattProt4.Location = New System.Drawing.Point(582, 312)
        Me.lblFattProt4.Name = "lblFattProt4"
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(772, 312)
        Me.Label79.Name = "Label79"
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(12, 332)
        Me.Label80.Name = "Label80"
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(202, 332)
        Me.Label81.Name = "Label81"
        Me.lblFattProt3.AutoSize = True
        Me.lblFattProt3.Location = New System.Drawing.Point(392, 332)
        Me.lblFattProt3.Name = "lblFattProt3"
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(582, 332)
        Me.Label75.Name = "Label75"
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(772, 332)
        Me.Label76.Name = "Label76"
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(12, 352)
        Me.Label77.Name = "Label77"
        Me.lblFattProt1.AutoSize = True
        Me.lblFattProt1.Location = New System.Drawing.Point(202, 352)
        Me.lblFattProt1.Name = "lblFattProt1"
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(392, 352)
        Me.Label71.Name = "Label71"
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(582, 352)
        Me.Label72.Name = "Label72"
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(772, 352)
        Me.Label73.Name = "Label73"
        Me.lblFattProt2.AutoSize = True
        Me.lblFattProt2.Location = New System.Drawing.Point(12, 372)
        Me.lblFattProt2.Name = "lblFattProt2"
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(202, 372)
        Me.Label67.Name = "Label67"
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(392, 372)
        Me.Label68.Name = "Label68"
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(582, 372)
        Me.Label69.Name = "Label69"
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(772, 372)
        Me.Label25.Name = "Label25"
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(12, 392)
        Me.Label33.Name = "Label33"
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(202, 392)
        Me.Label27.Name = "Label27"
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(392, 392)
        Me.Label21.Name = "Label21"
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(582, 392)
        Me.Label23.Name = "Label23"
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(772, 392)
        Me.Label24.Name = "Label24"
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(12, 412)
        Me.Label42.Name = "Label42"
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(202, 412)
        Me.Label6.Name = "Label6"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(392, 412)
        Me.Label1.Name = "Label1"
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(582, 412)
        Me.Label11.Name = "Label11"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(772, 412)
        Me.Label3.Name = "Label3"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 432)
        Me.Label4.Name = "Label4"
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(202, 432)
        Me.Label5.Name = "Label5"
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(392, 432)
        Me.Label8.Name = "Label8"
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(582, 432)
        Me.Label13.Name = "Label13"
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(772, 432)
        Me.Label14.Name = "Label14"
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 452)
        Me.Label15.Name = "Label15"
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(202, 452)
        Me.Label16.Name = "Label16"
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(392, 452)
        Me.Label17.Name = "Label17"
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(582, 452)
        Me.Label18.Name = "Label18"
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(772, 452)
        Me.Label57.Name = "Label57"
        Me.lblTipologia.AutoSize = True
        Me.lblTipologia.Location = New System.Drawing.Point(12, 472)
        Me.lblTipologia.Name = "lblTipologia"
        Me.lblCarIncSpecif.AutoSize = True
        Me.lblCarIncSpecif.Location = New System.Drawing.Point(202, 472)
        Me.lblCarIncSpecif.Name = "lblCarIncSpecif"
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(392, 472)
        Me.Label111.Name = "Label111"
        Me.lblFrattile.AutoSize = True
        Me.lblFrattile.Location = New System.Drawing.Point(582, 472)
        Me.lblFrattile.Name = "lblFrattile"
        Me.lblArea.AutoSize = True
        Me.lblArea.Location = New System.Drawing.Point(772, 472)
        Me.lblArea.Name = "lblArea"
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(12, 492)
        Me.Label114.Name = "Label114"
        Me.lblSuperficie.AutoSize = True
        Me.lblSuperficie.Location = New System.Drawing.Point(202, 492)
        Me.lblSuperficie.Name = "lblSuperficie"
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(392, 492)
        Me.Label116.Name = "Label116"
        Me.lblDescrClasseRischio2.AutoSize = True
        Me.lblDescrClasseRischio2.Location = New System.Drawing.Point(582, 492)
        Me.lblDescrClasseRischio2.Name = "lblDescrClasseRischio2"
        Me.lblClasseRischio2.AutoSize = True
        Me.lblClasseRischio2.Location = New System.Drawing.Point(772, 492)
        Me.lblClasseRischio2.Name = "lblClasseRischio2"
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(12, 512)
        Me.Label123.Name = "Label123"
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(202, 512)
        Me.Label122.Name = "Label122"
        Me.lblVelCarbLegno.AutoSize = True
        Me.lblVelCarbLegno.Location = New System.Drawing.Point(392, 512)
        Me.lblVelCarbLegno.Name = "lblVelCarbLegno"
        Me.lblAreaLegno.AutoSize = True
        Me.lblAreaLegno.Location = New System.Drawing.Point(582, 512)
        Me.lblAreaLegno.Name = "lblAreaLegno"
        Me.lblSIoNO.AutoSize = True
        Me.lblSIoNO.Location = New System.Drawing.Point(772, 512)
        Me.lblSIoNO.Name = "lblSIoNO"
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(12, 532)
        Me.Label102.Name = "Label102"
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(202, 532)
        Me.Label31.Name = "Label31"
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(392, 532)
        Me.Label30.Name = "Label30"
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(582, 532)
        Me.Label29.Name = "Label29"
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(772, 532)
        Me.Label62.Name = "Label62"
        Me.lblLegnoCar.AutoSize = True
        Me.lblLegnoCar.Location = New System.Drawing.Point(12, 552)
        Me.lblLegnoCar.Name = "lblLegnoCar"
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(202, 552)
        Me.Label52.Name = "Label52"
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(392, 552)
        Me.Label47.Name = "Label47"
        Me.lblAreaProtetta.AutoSize = True
        Me.lblAreaProtetta.Location = New System.Drawing.Point(582, 552)
        Me.lblAreaProtetta.Name = "lblAreaProtetta"
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(772, 552)
        Me.Label58.Name = "Label58"
        Me.lblClasse.AutoSize = True
        Me.lblClasse.Location = New System.Drawing.Point(12, 572)
        Me.lblClasse.Name = "lblClasse"
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(202, 572)
        Me.Label36.Name = "Label36"
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(392, 572)
        Me.Label50.Name = "Label50"
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(582, 572)
        Me.Label51.Name = "Label51"
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(772, 572)
        Me.Label53.Name = "Label53"
        Me.cmdChiudi.Location = New System.Drawing.Point(12, 602)
        Me.cmdChiudi.Size = New System.Drawing.Size(100, 28)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.Text = "Esci"
        Me.cmdIndietro.Location = New System.Drawing.Point(122, 602)
        Me.cmdIndietro.Size = New System.Drawing.Size(100, 28)
        Me.cmdIndietro.Name = "cmdIndietro"
        Me.cmdIndietro.Text = "Indietro"
        Me.Button1.Location = New System.Drawing.Point(232, 602)
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Stampa"
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(970, 652)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label20, Me.Label7, Me.Label9, Me.deltan, Me.deltaq2, Me.deltaq1, Me.Label12, Me.Label10, Me.punto1, Me.f, Me.qf, Me.uguale, Me.fd, Me.Label2, Me.q1, Me.q2, Me.Label54, Me.Label55, Me.Label56, Me.Valoreqf, Me.lbldq1, Me.Label59, Me.Label60, Me.Label61, Me.lbldq2, Me.Label63, Me.Label64, Me.Label65, Me.txtValoreQfLegno, Me.Label104, Me.Label105, Me.Label106, Me.Label49, Me.Label32, Me.lblLegno, Me.Label48, Me.txtTotFormula, Me.Label34, Me.txtdq2, Me.Valoreqf1, Me.dq2, Me.Label35, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.txtFattProt, Me.Label66, Me.Label46, Me.Label44, Me.lblFattProt10, Me.Label43, Me.Label45, Me.Label22, Me.Label19, Me.Label28, Me.Label26, Me.lblFattProt9, Me.Label99, Me.Label100, Me.Label101, Me.lblFattProt8, Me.Label95, Me.Label96, Me.Label97, Me.lblFattProt7, Me.Label91, Me.Label92, Me.Label93, Me.lblFattProt6, Me.Label87, Me.Label88, Me.Label89, Me.lblFattProt5, Me.Label83, Me.Label84, Me.Label85, Me.lblFattProt4, Me.Label79, Me.Label80, Me.Label81, Me.lblFattProt3, Me.Label75, Me.Label76, Me.Label77, Me.lblFattProt1, Me.Label71, Me.Label72, Me.Label73, Me.lblFattProt2, Me.Label67, Me.Label68, Me.Label69, Me.Label25, Me.Label33, Me.Label27, Me.Label21, Me.Label23, Me.Label24, Me.Label42, Me.Label6, Me.Label1, Me.Label11, Me.Label3, Me.Label4, Me.Label5, Me.Label8, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label57, Me.lblTipologia, Me.lblCarIncSpecif, Me.Label111, Me.lblFrattile, Me.lblArea, Me.Label114, Me.lblSuperficie, Me.Label116, Me.lblDescrClasseRischio2, Me.lblClasseRischio2, Me.Label123, Me.Label122, Me.lblVelCarbLegno, Me.lblAreaLegno, Me.lblSIoNO, Me.Label102, Me.Label31, Me.Label30, Me.Label29, Me.Label62, Me.lblLegnoCar, Me.Label52, Me.Label47, Me.lblAreaProtetta, Me.Label58, Me.lblClasse, Me.Label36, Me.Label50, Me.Label51, Me.Label53, Me.cmdChiudi, Me.cmdIndietro, Me.Button1})
        Me.Name = "AnteprimaStampaAttivita"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anteprima di stampa"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub



    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents lblTipologia As System.Windows.Forms.Label
    Public WithEvents lblCarIncSpecif As System.Windows.Forms.Label
    Public WithEvents Label111 As System.Windows.Forms.Label
    Public WithEvents lblFrattile As System.Windows.Forms.Label
    Public WithEvents lblArea As System.Windows.Forms.Label
    Public WithEvents Label114 As System.Windows.Forms.Label
    Public WithEvents lblSuperficie As System.Windows.Forms.Label
    Public WithEvents Label116 As System.Windows.Forms.Label
    Public WithEvents lblDescrClasseRischio2 As System.Windows.Forms.Label
    Public WithEvents lblClasseRischio2 As System.Windows.Forms.Label
    Public WithEvents cmdChiudi As System.Windows.Forms.Button
    Public WithEvents cmdIndietro As System.Windows.Forms.Button
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Label123 As System.Windows.Forms.Label
    Public WithEvents Label122 As System.Windows.Forms.Label
    Public WithEvents lblVelCarbLegno As System.Windows.Forms.Label
    Public WithEvents lblAreaLegno As System.Windows.Forms.Label
    Public WithEvents lblSIoNO As System.Windows.Forms.Label
    Public WithEvents Label102 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label
    Public WithEvents lblLegnoCar As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents lblAreaProtetta As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents lblClasse As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
End Class
