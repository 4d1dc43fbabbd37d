Imports System.IO
Imports System.Windows.Resources
Imports System.IO.IsolatedStorage
Imports System.Xml
Imports System.Xml.Serialization

Module ModXML

	Public Class UsuarioActual
		Public CveUsuario As Integer
		Public CveSucursal As Integer
	End Class
	Public Class EmpresaActual
		Public CveEmpresa As Integer
		Public Empresa As String
		Public Direccion As String
		Public NoExt As String
		Public NoInt As String
		Public Colonia As String
		Public Ciudad As String
		Public CP As Integer
		Public Telefono As String
		Public Estado As String
		Public RFC As String
	End Class
	Public Class SucursalActual
		Public CveSucursal As Integer = -1
	End Class

	''' <summary>
	''' Prepends a declaration so the XML parses; the input must have one root and no declaration of
	''' its own. Returns the text of the first element named Campo at any depth, or Retorno when
	''' there is none.
	''' </summary>
	Public Function ValorXML(ByVal xml As String, ByVal Campo As String, Optional ByVal Retorno As String = "") As String
		xml = "<?xml version='1.0' encoding='utf-8' standalone='yes'?>" & xml
		Dim documento = XDocument.Parse(xml)
		Dim valor = (From item In documento.Descendants(Campo) Select item.Value).FirstOrDefault
		Return If(valor, Retorno)
	End Function

	''' <summary>
	''' tipo must be obj's type or a type XmlSerializer accepts for it, or Serialize throws.
	''' </summary>
	Public Function ObjetoToXml(ByVal obj As Object, ByVal tipo As System.Type) As String
		Dim xmlSer As New XmlSerializer(tipo)
		Dim textWriter As New StringWriter()
		xmlSer.Serialize(textWriter, obj)
		Return textWriter.ToString()
	End Function
	''' <summary>
	''' xml is converted implicitly to String for the reader, and the caller must cast the returned
	''' Object to tipo.
	''' </summary>
	Public Function XmlToObjeto(ByVal xml As Object, ByVal tipo As System.Type) As Object
		Dim xmlSer As New XmlSerializer(tipo)
		Dim textReader As New StringReader(xml)
		Return xmlSer.Deserialize(textReader)
	End Function

	''' <summary>
	''' Shared current corte: InicioCorte and MainPage write CveCorte here before navigating to
	''' Principal.
	''' </summary>
	Public Corte As New CorteActual
	Public Class CorteActual
		Public CveCorte As Integer
		Public Descripcion As String
	End Class
End Module
