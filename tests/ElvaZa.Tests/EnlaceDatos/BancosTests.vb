' The account check the customer, supplier and bank forms run on a Spanish account (CCC) before they save it.
Imports EnlaceDatos

Namespace EnlaceDatosTests

    Public Class BancosTests

        <Fact>
        Public Sub DigitoControl_AceptaUnaCuentaValida_YRechazaLaQueTieneUnDigitoCambiado()
            ' The account of the standard Spanish IBAN example ES91 2100 0418 4502 0005 1332.
            Assert.True(BancosDS.DigitoControl("21000418450200051332"))
            Assert.False(BancosDS.DigitoControl("21000418450200051333"))
            Assert.False(BancosDS.DigitoControl("2100041845020005133"))
        End Sub

        <Fact>
        Public Sub DigitoControl_LosRestos11y10_DanLosDigitos0y1()
            ' Weighted sums 231 (Mod 11 = 0, digit 11 -> 0) and 12 (Mod 11 = 1, digit 10 -> 1).
            Assert.True(BancosDS.DigitoControl("12345678010000000002"))
            Assert.False(BancosDS.DigitoControl("12345678110000000002"))
        End Sub

    End Class

End Namespace
