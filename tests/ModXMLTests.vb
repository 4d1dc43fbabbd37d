''' <summary>
''' Tests two ModXML helpers: reading an element's text from XML, with a fallback when it is
''' missing, and an object-to-XML-and-back round trip.
''' </summary>
Public Class ModXMLTests

    <Fact>
    Public Sub ValorXML_DaElCampoOElRetornoCuandoFalta()
        Dim xml = "<Empresa><CveEmpresa>7</CveEmpresa></Empresa>"
        Assert.Equal("7", ModXML.ValorXML(xml, "CveEmpresa", "-1"))
        Assert.Equal("-1", ModXML.ValorXML(xml, "RFC", "-1"))
    End Sub

    <Fact>
    Public Sub XmlToObjeto_DevuelveElObjetoQueObjetoToXmlEscribio()
        Dim tipo = GetType(WS_PuntoVenta.ClsMetodosPagoWS)
        Dim xml = ModXML.ObjetoToXml(New WS_PuntoVenta.ClsMetodosPagoWS With {.CveMetodoPago = 1, .MetodoPago = "Efectivo"}, tipo)
        ' Held As Object, so the asserts below reach the fields by late binding.
        Dim metodo As Object = ModXML.XmlToObjeto(xml, tipo)
        Assert.IsType(tipo, metodo)
        Assert.Equal(1, metodo.CveMetodoPago)
        Assert.Equal("Efectivo", metodo.MetodoPago)
    End Sub

End Class
