' Resets and reloads the input forms of a fire-load calculation, sharing its state through
' module-level variables such as FattUtilizzo, FattLigneo, DensCarInc and TipoCalcolo.
' ClearControls blanks one form, and AzzeraForms runs it over seven forms before zeroing the
' usage-factor choice. CaricaForms reads the record IdRecordCorr through OleDb and, by
' TipoCalcolo, shows one of three input forms and fills it along with the protection, risk and
' timber forms. It only ever sets check boxes to checked, so boxes left from an earlier record
' stay checked unless AzzeraForms ran first. FileEsiste tells whether a path exists.
Imports System.Data.OleDb

Module Funzioni

    Public Function CambiaPuntoInVirgola(ByVal Valore As Double) As Double

        MsgBox(Area)

    End Function

    ''' <summary>
    ''' Blanks ComboBox and TextBox text and unchecks RadioButton and CheckBox controls among the
    ''' container's direct children only; the Controls collection is not walked recursively, so
    ''' anything inside a nested Panel or GroupBox is not visited.
    ''' </summary>
    Public Sub ClearControls(ByVal ControlToCheck As Control)

        'Check for Control type
        'and if match do something

        For Each Ctrl As Control In ControlToCheck.Controls

            If TypeOf Ctrl Is ComboBox Then
                Dim Casella As ComboBox = DirectCast(Ctrl, ComboBox)
                Casella.Text = ""
            End If

            If TypeOf Ctrl Is RadioButton Then
                Dim Radiobut As RadioButton = DirectCast(Ctrl, RadioButton)
                If Radiobut.Checked = True Then
                    Radiobut.Checked = False
                End If
            End If

            If TypeOf Ctrl Is TextBox Then
                Dim Casella As TextBox = DirectCast(Ctrl, TextBox)
                Casella.Text = ""
            End If

            If TypeOf Ctrl Is CheckBox Then
                Dim CasellaSpunta As CheckBox = DirectCast(Ctrl, CheckBox)
                If CasellaSpunta.Checked = True Then
                    CasellaSpunta.Checked = False
                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' TotaleFormula is not among the forms cleared here, so its Label14 text and the visibility of
    ''' Label8 and Button2 keep whatever CaricaForms last set.
    ''' </summary>
    Public Sub AzzeraForms()

        Call ClearControls(ValorePerAttivita)
        Call ClearControls(ValorePerArredo)
        Call ClearControls(ValorePerMateriale)
        Call ClearControls(FattoreRischio1)
        Call ClearControls(FattoreRischio2)
        Call ClearControls(FattoreProtezione)
        Call ClearControls(ElementiStrutturaliLigneiEsposti)
        ' Runs after ClearControls(FattoreRischio2) because FattUtilizzo is a module variable that
        ' clearing controls never touches, and the three radio buttons are named explicitly here.
        Call AzzeraFattoreRischio2()

    End Sub

    Public Sub AzzeraFattoreRischio2()

        FattoreRischio2.RadioButton1.Checked = False
        FattoreRischio2.RadioButton2.Checked = False
        FattoreRischio2.RadioButton3.Checked = False
        ' Zero is the value that CaricaForms' FattUtilizzo Select Case maps to no radio button, so
        ' a reset form and a reloaded zero look the same.
        FattUtilizzo = 0

    End Sub

    ''' <summary>
    ''' Needs TipoCalcolo (1, 2 or 3) and IdRecordCorr set beforehand; each case shows its own input
    ''' form and copies one row into the shared variables and into FattoreProtezione,
    ''' FattoreRischio2, ElementiStrutturaliLigneiEsposti and TotaleFormula.
    ''' </summary>
    Public Sub CaricaForms()

        ' Any runtime error, such as a failed Open, a missing column or a DBNull that cannot go
        ' into a Text property, jumps to Err_TipoCalcolo, which says so; whatever controls were
        ' filled before the failing line stay filled.
        On Error GoTo Err_TipoCalcolo

        Dim CmdString As String
        CmdString = "SELECT * FROM qryRecordsDettaglio " & _
                    " WHERE tblRecordsDettaglio.idRecord = ?"

        ' ConnString is read only after Connessione has run, so this call must stay ahead of the
        ' connection's construction.
        Call Connessione()

        Dim conn As OleDbConnection = New OleDb.OleDbConnection(ConnString)

        conn.Open()
        If conn.State = ConnectionState.Open Then

            Dim command As OleDbCommand = New OleDbCommand(CmdString, conn)
            ' OleDb parameters are positional, so the "?" name passed here is not matched; only
            ' the order of Add calls against the placeholders counts.
            command.Parameters.AddWithValue("?", IdRecordCorr)
            Dim dbReader As OleDbDataReader
            dbReader = command.ExecuteReader

            ' Picks which input form to show and fill; a value other than 1, 2 or 3 runs no branch
            ' and leaves every form unchanged.
            Select Case TipoCalcolo

                Case 1
                    ' SceltaForm is given the same number as TipoCalcolo, recording which input
                    ' form was opened.
                    SceltaForm = TipoCalcolo
                    ValorePerAttivita.Visible = True
                    ' Read's Boolean result is not tested; if no row has idRecord equal to
                    ' IdRecordCorr, the first field access raises an error and control goes to
                    ' Err_TipoCalcolo.
                    dbReader.Read()
                    ' Unlike cases 2 and 3, the density shown here is DensCarInc as it already
                    ' stands in the module; the row's DensCarInc column is not read in this case.
                    ValorePerAttivita.Valoreqf.Text = Format(DensCarInc, "#,##0.00")
                    ' The bang syntax reads the column through the reader's default indexer; only
                    ' this case fills the activity combo and the fractile box.
                    ValorePerAttivita.ComboAttivita.Text = dbReader!TipologiaAttivita
                    ValorePerAttivita.txtFrattile.Text = dbReader!Frattile
                    ValorePerAttivita.txtAreaComp.Text = dbReader!Area
                    FattUtilizzo = dbReader!FattUtilizzo

                    ' A stored factor of exactly 1 means the measure is not applied, so any other
                    ' value checks its box: FattProt3 = 0.9 checks Check3, FattProt3 = 1 leaves
                    ' Check3 as it was. The same test repeats for FattProt1 to FattProt10.
                    If dbReader!FattProt1 <> 1 Then
                        FattoreProtezione.Check1.Checked = True
                    End If
                    If dbReader!FattProt2 <> 1 Then
                        FattoreProtezione.Check2.Checked = True
                    End If
                    If dbReader!FattProt3 <> 1 Then
                        FattoreProtezione.Check3.Checked = True
                    End If
                    If dbReader!FattProt4 <> 1 Then
                        FattoreProtezione.Check4.Checked = True
                    End If
                    If dbReader!FattProt5 <> 1 Then
                        FattoreProtezione.Check5.Checked = True
                    End If
                    If dbReader!FattProt6 <> 1 Then
                        FattoreProtezione.Check6.Checked = True
                    End If
                    If dbReader!FattProt7 <> 1 Then
                        FattoreProtezione.Check7.Checked = True
                    End If
                    If dbReader!FattProt8 <> 1 Then
                        FattoreProtezione.Check8.Checked = True
                    End If
                    If dbReader!FattProt9 <> 1 Then
                        FattoreProtezione.Check9.Checked = True
                    End If
                    If dbReader!FattProt10 <> 1 Then
                        FattoreProtezione.Check10.Checked = True
                    End If
                    FattLigneo = dbReader!FattLigneo
                    SuperficieLegno = dbReader!SuperficieLegno
                    ' Maps the timber factor onto a radio button: 0.55 checks RadioButton4, 0.7
                    ' RadioButton1, 0.8 RadioButton2; 0, or any value not listed, checks none.
                    Select Case FattLigneo
                        Case 0
                        Case 0.55
                            ElementiStrutturaliLigneiEsposti.RadioButton4.Checked = True
                        Case 0.7
                            ElementiStrutturaliLigneiEsposti.RadioButton1.Checked = True
                        Case 0.8
                            ElementiStrutturaliLigneiEsposti.RadioButton2.Checked = True
                    End Select
                    ElementiStrutturaliLigneiEsposti.txtSuperficieLegno.Text = dbReader!SuperficieLegno
                    DensCarIncLegno = dbReader!DensCarIncLegno
                    PresenzaLegno = dbReader!PresenzaLegno
                    ' Only the exact string "SI" switches TotaleFormula to its edit caption and
                    ' shows Label8 and Button2; any other stored value gives the insert caption
                    ' and hides both.
                    If PresenzaLegno = "SI" Then
                        TotaleFormula.Label14.Text = "Modifica il contributo di elementi strutturali lignei"
                        TotaleFormula.Label8.Visible = True
                        TotaleFormula.Button2.Visible = True
                    Else
                        TotaleFormula.Label14.Text = "Inserisci il contributo di elementi strutturali lignei"
                        TotaleFormula.Label8.Visible = False
                        TotaleFormula.Button2.Visible = False
                    End If
                    StrutturaProtetta = dbReader!StrutturaProtetta
                    ' Unlike the protection boxes, CheckProtetta is set both ways here, so it
                    ' reflects the record whether or not the forms were cleared.
                    If StrutturaProtetta = "SI" Then
                        ElementiStrutturaliLigneiEsposti.CheckProtetta.Checked = True
                    Else
                        ElementiStrutturaliLigneiEsposti.CheckProtetta.Checked = False
                    End If
                    SpessoreLegnoCarb = dbReader!SpessoreLegnoCarb
                    SuperficieLegnoProtetto = dbReader!SuperficieLegnoProtetto
                    ' The module variables are written to the text boxes after assignment, so the
                    ' boxes show the same values the later calculation reads from the shared
                    ' state.
                    ElementiStrutturaliLigneiEsposti.txtSpessoreLegnoCarb.Text = SpessoreLegnoCarb
                    ElementiStrutturaliLigneiEsposti.txtSuperficieLegnoProtetto.Text = SuperficieLegnoProtetto
                    ElementiStrutturaliLigneiEsposti.lblClasse.Text = dbReader!Classe
                    ElementiStrutturaliLigneiEsposti.lblDensCarIncLegno.Text = Format(dbReader!DensCarIncLegno, "#,##0.00")

                    ' Usage factor 0.8 checks RadioButton1, 1 RadioButton2 and 1.2 RadioButton3; 0
                    ' checks none, matching the reset done in AzzeraFattoreRischio2.
                    Select Case FattUtilizzo
                        Case 0
                        Case 0.8
                            FattoreRischio2.RadioButton1.Checked = True
                        Case 1
                            FattoreRischio2.RadioButton2.Checked = True
                        Case 1.2
                            FattoreRischio2.RadioButton3.Checked = True
                    End Select

                    ' The reader is closed before its connection, since an open reader keeps the
                    ' connection busy.
                    dbReader.Close()
                    dbReader = Nothing
                    conn.Close()

                ' Furnishings case: same loading as case 1, except that DensCarInc is taken from
                ' the row before being formatted into Valoreqf, and no activity or fractile fields
                ' are filled.
                Case 2
                    SceltaForm = TipoCalcolo
                    ValorePerArredo.Visible = True
                    dbReader.Read()
                    ValorePerArredo.txtAreaComp.Text = dbReader!Area
                    DensCarInc = dbReader!DensCarInc
                    ValorePerArredo.Valoreqf.Text = Format(DensCarInc, "#,##0.00")
                    FattUtilizzo = dbReader!FattUtilizzo
                    If dbReader!FattProt1 <> 1 Then
                        FattoreProtezione.Check1.Checked = True
                    End If
                    If dbReader!FattProt2 <> 1 Then
                        FattoreProtezione.Check2.Checked = True
                    End If
                    If dbReader!FattProt3 <> 1 Then
                        FattoreProtezione.Check3.Checked = True
                    End If
                    If dbReader!FattProt4 <> 1 Then
                        FattoreProtezione.Check4.Checked = True
                    End If
                    If dbReader!FattProt5 <> 1 Then
                        FattoreProtezione.Check5.Checked = True
                    End If
                    If dbReader!FattProt6 <> 1 Then
                        FattoreProtezione.Check6.Checked = True
                    End If
                    If dbReader!FattProt7 <> 1 Then
                        FattoreProtezione.Check7.Checked = True
                    End If
                    If dbReader!FattProt8 <> 1 Then
                        FattoreProtezione.Check8.Checked = True
                    End If
                    If dbReader!FattProt9 <> 1 Then
                        FattoreProtezione.Check9.Checked = True
                    End If
                    If dbReader!FattProt10 <> 1 Then
                        FattoreProtezione.Check10.Checked = True
                    End If

                    FattLigneo = dbReader!FattLigneo
                    SuperficieLegno = dbReader!SuperficieLegno
                    Select Case FattLigneo
                        Case 0
                        Case 0.55
                            ElementiStrutturaliLigneiEsposti.RadioButton4.Checked = True
                        Case 0.7
                            ElementiStrutturaliLigneiEsposti.RadioButton1.Checked = True
                        Case 0.8
                            ElementiStrutturaliLigneiEsposti.RadioButton2.Checked = True
                    End Select
                    ElementiStrutturaliLigneiEsposti.txtSuperficieLegno.Text = dbReader!SuperficieLegno
                    DensCarIncLegno = dbReader!DensCarIncLegno
                    PresenzaLegno = dbReader!PresenzaLegno
                    If PresenzaLegno = "SI" Then
                        TotaleFormula.Label14.Text = "Modifica il contributo di elementi strutturali lignei"
                        TotaleFormula.Label8.Visible = True
                        TotaleFormula.Button2.Visible = True
                    Else
                        TotaleFormula.Label14.Text = "Inserisci il contributo di elementi strutturali lignei"
                        TotaleFormula.Label8.Visible = False
                        TotaleFormula.Button2.Visible = False
                    End If
                    StrutturaProtetta = dbReader!StrutturaProtetta
                    If StrutturaProtetta = "SI" Then
                        ElementiStrutturaliLigneiEsposti.CheckProtetta.Checked = True
                    Else
                        ElementiStrutturaliLigneiEsposti.CheckProtetta.Checked = False
                    End If
                    SpessoreLegnoCarb = dbReader!SpessoreLegnoCarb
                    SuperficieLegnoProtetto = dbReader!SuperficieLegnoProtetto
                    ElementiStrutturaliLigneiEsposti.txtSpessoreLegnoCarb.Text = SpessoreLegnoCarb
                    ElementiStrutturaliLigneiEsposti.txtSuperficieLegnoProtetto.Text = SuperficieLegnoProtetto
                    ' Here the timber density label is filled before lblClasse, the reverse of
                    ' case 1; both come from the same row, so the order changes nothing shown.
                    ElementiStrutturaliLigneiEsposti.lblDensCarIncLegno.Text = Format(dbReader!DensCarIncLegno, "#,##0.00")
                    ElementiStrutturaliLigneiEsposti.lblClasse.Text = dbReader!Classe

                    Select Case FattUtilizzo
                        Case 0
                        Case 0.8
                            FattoreRischio2.RadioButton1.Checked = True
                        Case 1
                            FattoreRischio2.RadioButton2.Checked = True
                        Case 1.2
                            FattoreRischio2.RadioButton3.Checked = True
                    End Select
                    dbReader.Close()
                    dbReader = Nothing
                    conn.Close()

                ' Materials case: identical to case 2 but fills ValorePerMateriale, so a change to
                ' the shared loading steps has to be repeated in all three cases.
                Case 3
                    SceltaForm = TipoCalcolo
                    ValorePerMateriale.Visible = True
                    dbReader.Read()
                    ValorePerMateriale.txtAreaComp.Text = dbReader!Area
                    DensCarInc = dbReader!DensCarInc
                    ValorePerMateriale.Valoreqf.Text = Format(DensCarInc, "#,##0.00")
                    FattUtilizzo = dbReader!FattUtilizzo
                    If dbReader!FattProt1 <> 1 Then
                        FattoreProtezione.Check1.Checked = True
                    End If
                    If dbReader!FattProt2 <> 1 Then
                        FattoreProtezione.Check2.Checked = True
                    End If
                    If dbReader!FattProt3 <> 1 Then
                        FattoreProtezione.Check3.Checked = True
                    End If
                    If dbReader!FattProt4 <> 1 Then
                        FattoreProtezione.Check4.Checked = True
                    End If
                    If dbReader!FattProt5 <> 1 Then
                        FattoreProtezione.Check5.Checked = True
                    End If
                    If dbReader!FattProt6 <> 1 Then
                        FattoreProtezione.Check6.Checked = True
                    End If
                    If dbReader!FattProt7 <> 1 Then
                        FattoreProtezione.Check7.Checked = True
                    End If
                    If dbReader!FattProt8 <> 1 Then
                        FattoreProtezione.Check8.Checked = True
                    End If
                    If dbReader!FattProt9 <> 1 Then
                        FattoreProtezione.Check9.Checked = True
                    End If
                    If dbReader!FattProt10 <> 1 Then
                        FattoreProtezione.Check10.Checked = True
                    End If
                    FattLigneo = dbReader!FattLigneo
                    SuperficieLegno = dbReader!SuperficieLegno
                    Select Case FattLigneo
                        Case 0
                        Case 0.55
                            ElementiStrutturaliLigneiEsposti.RadioButton4.Checked = True
                        Case 0.7
                            ElementiStrutturaliLigneiEsposti.RadioButton1.Checked = True
                        Case 0.8
                            ElementiStrutturaliLigneiEsposti.RadioButton2.Checked = True
                    End Select
                    ElementiStrutturaliLigneiEsposti.txtSuperficieLegno.Text = dbReader!SuperficieLegno
                    DensCarIncLegno = dbReader!DensCarIncLegno
                    PresenzaLegno = dbReader!PresenzaLegno
                    If PresenzaLegno = "SI" Then
                        TotaleFormula.Label14.Text = "Modifica il contributo di elementi strutturali lignei"
                        TotaleFormula.Label8.Visible = True
                        TotaleFormula.Button2.Visible = True
                    Else
                        TotaleFormula.Label14.Text = "Inserisci il contributo di elementi strutturali lignei"
                        TotaleFormula.Label8.Visible = False
                        TotaleFormula.Button2.Visible = False
                    End If
                    StrutturaProtetta = dbReader!StrutturaProtetta
                    If StrutturaProtetta = "SI" Then
                        ElementiStrutturaliLigneiEsposti.CheckProtetta.Checked = True
                    Else
                        ElementiStrutturaliLigneiEsposti.CheckProtetta.Checked = False
                    End If
                    SpessoreLegnoCarb = dbReader!SpessoreLegnoCarb
                    SuperficieLegnoProtetto = dbReader!SuperficieLegnoProtetto
                    ElementiStrutturaliLigneiEsposti.txtSpessoreLegnoCarb.Text = SpessoreLegnoCarb
                    ElementiStrutturaliLigneiEsposti.txtSuperficieLegnoProtetto.Text = SuperficieLegnoProtetto
                    ElementiStrutturaliLigneiEsposti.lblDensCarIncLegno.Text = Format(dbReader!DensCarIncLegno, "#,##0.00")
                    ElementiStrutturaliLigneiEsposti.lblClasse.Text = dbReader!Classe
                    Select Case FattUtilizzo
                        Case 0
                        Case 0.8
                            FattoreRischio2.RadioButton1.Checked = True
                        Case 1
                            FattoreRischio2.RadioButton2.Checked = True
                        Case 1.2
                            FattoreRischio2.RadioButton3.Checked = True
                    End Select
                    dbReader.Close()
                    dbReader = Nothing
                    conn.Close()

            End Select

        Else

            ' Warns that the database is not yet connected; no form is filled and ProgettoCaricato
            ' is still cleared below.
            MessageBox.Show("Il db non è ancora connesso", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If

Exit_TipoCalcolo:
        ' Reached on success, on the not-open branch and after any error, so ProgettoCaricato ends
        ' False and the connection, with its reader, is closed on every path out of this sub.
        ProgettoCaricato = False
        If conn IsNot Nothing Then conn.Close()
        Exit Sub

Err_TipoCalcolo:
        ' The user is told that the project was not loaded in full. Resume clears the pending error
        ' and continues at the exit label, which is why the error branch also ends with
        ' ProgettoCaricato set to False.
        MsgBox("Errore: il progetto non è stato caricato - " & Err.Description)
        Resume Exit_TipoCalcolo

    End Sub

    ''' <summary>
    ''' Dir returns the matching file name, or an empty string when nothing matches, so a non-empty
    ''' answer with no error is taken as existence; a wildcard pattern such as "*.mdb" returns True
    ''' when any file matches.
    ''' </summary>
    Public Function FileEsiste(ByVal FileDaControllare As String) As Boolean
        ' Verifica che un file esista
        On Error Resume Next
        FileEsiste = False
        Dim risp As String
        ' Under On Error Resume Next an invalid path leaves risp empty and Err.Number non-zero
        ' instead of raising, so the function returns False for it.
        risp = Dir(FileDaControllare, FileAttribute.Normal)
        ' Both tests are evaluated because And does not short-circuit; either an empty answer or a
        ' recorded error keeps the result False.
        If risp <> "" And Err.Number = 0 Then
            FileEsiste = True
        End If
    End Function

End Module
