' Shows the start screen's three actions. One resets the protection factors and shared session
' values, then swaps to the calculation form. Another swaps to the about window. The third shuts
' the program down.
Friend Class Avvio
    Inherits System.Windows.Forms.Form


    Private Declare Function InitCommonControls Lib "Comctl32.dll" () As Integer

    Private Sub cmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click

        Me.Close()

        Fine()
        ' Fine runs first, then the connection closes, and End stops the process at once.
        Conn.Close()
        End

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

        About.Visible = True
        ' The start form is hidden rather than closed, so its instance stays alive.
        Me.Visible = False

    End Sub

    Private Sub cmdAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvanti.Click

        InizFattProt()

        ' The three operation strings are cleared, and Progetto and Sessione are set to "nuovo"
        ' and "chiusa" before the calculation form appears.
        OperazioneDatiAttivita = ""
        OperazioneDatiArredo = ""
        OperazioneDatiMaterInDep = ""
        Progetto = "nuovo"
        Sessione = "chiusa"
        FormulaCaricoIncendio.Visible = True
        Me.Visible = False

    End Sub

    ''' <summary>
    ''' Each of the ten protection factors is set back to 1.
    ''' </summary>
    Public Sub InizFattProt()

        FattProt1 = 1
        FattProt2 = 1
        FattProt3 = 1
        FattProt4 = 1
        FattProt5 = 1
        FattProt6 = 1
        FattProt7 = 1
        FattProt8 = 1
        FattProt9 = 1
        FattProt10 = 1

    End Sub

    Private Sub Avvio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Form1.Visible = True

    End Sub

End Class
