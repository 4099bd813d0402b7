<Collection("Programa")>
Public Class PruebasInicio

    <Fact>
    Public Sub ArrancaConTextosEnEspanolYPuertos()
        Dim f = Programa.Form
        Assert.Equal("DESTINATARIOS", Programa.Ui(Function() Programa.Ctl(Of Control)("groupPanel2").Text.Trim()))
        Assert.Equal(3, Programa.Ui(Function() Programa.Ctl(Of ComboBox)("cmbUnidadesGPS").Items.Count))
        Assert.True(Programa.Ui(Function() Programa.Ctl(Of ComboBox)("cmbListaPuertos").Items.Count) > 0)
        Programa.Limpiar()
        Programa.Ui(Sub() MsgBox("hola", MsgBoxStyle.YesNo))
        Assert.Equal({"hola"}, Programa.MensajesVistos())
    End Sub

End Class
