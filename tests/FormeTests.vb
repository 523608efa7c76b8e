''' <summary>
''' Creates and shows every Form subclass found in the program's assembly and gathers every failure
''' before asserting, then checks that clicking the Avvio information label shows About and hides
''' Avvio. Each test starts on a fresh database, and ChiudiForme runs afterwards.
''' </summary>
<TestFixture>
Public Class FormeTests

    <SetUp>
    Public Sub Prepara()
        NuovoDatabase()
    End Sub

    <TearDown>
    Public Sub Chiudi()
        ChiudiForme()
    End Sub

    <Test>
    Public Sub EveryFormOfTheProgramOpensWithItsResources()
        Dim Tipi = GetType(Avvio).Assembly.GetTypes().Where(Function(Tipo) Tipo.IsSubclassOf(GetType(Form))).ToList()
        Dim Errori As New List(Of String)
        ' Exceptions that Windows Forms routes to Application.ThreadException while DoEvents pumps
        ' messages are gathered too, beside those thrown by construction or Show.
        Dim Registra As Threading.ThreadExceptionEventHandler = Sub(Mittente, Evento) Errori.Add(Evento.Exception.ToString())
        AddHandler Application.ThreadException, Registra
        For Each Tipo In Tipi
            Try
                Using Forma As Form = Activator.CreateInstance(Tipo)
                    Forma.Show()
                    Application.DoEvents()
                End Using
            Catch ex As Exception
                Errori.Add(Tipo.Name & ": " & ex.ToString())
            End Try
        Next
        RemoveHandler Application.ThreadException, Registra
        ' The lower bound stops the test passing when reflection finds few or no forms.
        Assert.That(Tipi.Count, [Is].GreaterThan(25))
        Assert.IsEmpty(Errori)
    End Sub

    <Test>
    Public Sub AvvioInformationLabelOpensAbout()
        Forme.Avvio.Show()
        Clic(Forme.Avvio.Label1)
        Assert.IsTrue(Forme.About.Visible)
        Assert.IsFalse(Forme.Avvio.Visible)
    End Sub

End Class
