''' <summary>
''' Sets three shared protection factors away from 1, runs Avvio's InizFattProt, and checks that all
''' ten FattProt values are 1 again.
''' </summary>
<TestFixture>
Public Class AvvioTests

    <Test>
    Public Sub InizFattProtSetsTheTenProtectionFactorsBackToOne()
        FattProt1 = 0.6 : FattProt5 = 0.8 : FattProt10 = 0.9
        Using Form As New Avvio
            Form.InizFattProt()
        End Using
        Assert.AreEqual({1, 1, 1, 1, 1, 1, 1, 1, 1, 1}, {FattProt1, FattProt2, FattProt3, FattProt4, FattProt5, FattProt6, FattProt7, FattProt8, FattProt9, FattProt10})
    End Sub

End Class
