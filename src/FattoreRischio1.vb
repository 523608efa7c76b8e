' Lets the user pick the compartment's floor-area class, which fixes the size factor FattDim shown
' beside the fire load density DensCarInc. On load, the shared Area value preselects the matching
' class, and each radio button's handler resets FattDim and its display. Avanti writes FattDim and
' the class text Superficie to record IdRecordCorr, hides this step and shows FattoreRischio2.
' Indietro reshows the earlier step named by SceltaForm and closes this one.
Public Class FattoreRischio1

    ''' <summary>
    ''' Closes the form, runs Module1.Fine, closes the shared connection and then ends the whole
    ''' process with End.
    ''' </summary>
    Private Sub cmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click
        Me.Close()
        Module1.Fine()
        Conn.Close()
        End
    End Sub

    ''' <summary>
    ''' SceltaForm values 1 to 3 name the earlier step to reshow; any other value shows nothing, but
    ''' this form still closes.
    ''' </summary>
    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click
        If SceltaForm = 1 Then ValorePerAttivita.Visible = True
        If SceltaForm = 2 Then ValorePerArredo.Visible = True
        If SceltaForm = 3 Then ValorePerMateriale.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The record is updated before switching steps, and this form is hidden rather than closed, so
    ''' its selection stays in place if it is shown again. If the update fails, the form stays.
    ''' </summary>
    Private Sub cmdAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvanti.Click

        If Not AggiornaDatiFattoreRischio1() Then Exit Sub

        FattoreRischio2.Visible = True
        Me.Visible = False

    End Sub

    Private Sub FattoreRischio1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ValoreArea As Integer
        ValoreArea = Area
        ' Preselects the class from Area. For example, Area 750 fails the first test, matches 500
        ' to 999, sets FattDim to 1.2 and shows 1.20. A negative Area matches no branch, leaving
        ' FattDim and Superficie unchanged.
        If (ValoreArea >= 0 And ValoreArea <= 499) Or ValoreArea = 99 Then
            FattDim = 1
            RadioButton1.Checked = True
            ' Superficie holds the button's trimmed label, such as "A  <  500", as the class text
            ' saved to the record.
            Superficie = Trim(RadioButton1.Text)

        ElseIf (ValoreArea >= 500 And ValoreArea <= 999) Or ValoreArea = 99 Then
            FattDim = 1.2
            RadioButton2.Checked = True
            Superficie = Trim(RadioButton2.Text)

        ElseIf (ValoreArea >= 1000 And ValoreArea <= 2499) Or ValoreArea = 99 Then
            FattDim = 1.4
            RadioButton3.Checked = True
            Superficie = Trim(RadioButton3.Text)

        ElseIf (ValoreArea >= 2500 And ValoreArea <= 4999) Or ValoreArea = 99 Then
            FattDim = 1.6
            RadioButton4.Checked = True
            Superficie = Trim(RadioButton4.Text)

        ElseIf (ValoreArea >= 5000 And ValoreArea <= 9999) Or ValoreArea = 99 Then
            FattDim = 1.8
            RadioButton5.Checked = True
            Superficie = Trim(RadioButton5.Text)

        ElseIf ValoreArea >= 10000 Then
            FattDim = 2
            RadioButton6.Checked = True
            Superficie = Trim(RadioButton6.Text)

        End If

        Valoreqf.Text = Format(DensCarInc, "#,##0.00")
        txtdq1.Text = Format(FattDim, "#,##0.00")

    End Sub

    ''' <summary>
    ''' Each handler sets FattDim to its own button's factor and Superficie to its class text, and
    ''' refreshes the displayed value with two decimals.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        FattDim = 1
        Superficie = Trim(RadioButton1.Text)
        txtdq1.Text = Format(FattDim, "#,##0.00")
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        FattDim = 1.2
        Superficie = Trim(RadioButton2.Text)
        txtdq1.Text = Format(FattDim, "#,##0.00")
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        FattDim = 1.4
        Superficie = Trim(RadioButton3.Text)
        txtdq1.Text = Format(FattDim, "#,##0.00")
    End Sub

    Private Sub RadioButton4_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        FattDim = 1.6
        Superficie = Trim(RadioButton4.Text)
        txtdq1.Text = Format(FattDim, "#,##0.00")
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        FattDim = 1.8
        Superficie = Trim(RadioButton5.Text)
        txtdq1.Text = Format(FattDim, "#,##0.00")
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        FattDim = 2
        Superficie = Trim(RadioButton6.Text)
        txtdq1.Text = Format(FattDim, "#,##0.00")
    End Sub


    '################### AGGIORNA DATI #############################
    Public Function AggiornaDatiFattoreRischio1() As Boolean

        Connessione()

        Dim connLocale As New OleDb.OleDbConnection(ConnString)
        Dim querystring As String
        Dim comm As OleDb.OleDbCommand

        connLocale.Open()

        ' OLE DB binds parameters by position, not by name, so the values must be added in the
        ' same order the placeholders c, d, e appear here.
        querystring = "UPDATE qryRecordsDettaglio SET " & _
                      "FattDim = @c, " & _
                      "Superficie = @d " & _
                      "WHERE tblRecordsDettaglio.idRecord = @e"

        comm = New OleDb.OleDbCommand(querystring, connLocale)

        comm.Parameters.AddWithValue("@c", FattDim)
        comm.Parameters.AddWithValue("@d", Superficie)
        comm.Parameters.AddWithValue("@e", IdRecordCorr)


        Try
            comm.ExecuteNonQuery()
            connLocale.Close()
            AggiornaDatiFattoreRischio1 = True

        Catch ex As Exception
            MsgBox("Errore: I dati non sono corretti")
            connLocale.Close()
        End Try
    End Function



End Class
