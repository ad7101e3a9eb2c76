''' <summary>
''' Persona and Empresa hold identity, status and address details as plain String auto-properties,
''' with no logic, validation or shared state. Both declare the same twenty properties in the same
''' order. Persona alone adds three name parts. Every property stays Nothing until assigned.
''' </summary>
Public Class Persona
    Public Property nombre As String
    Public Property tipoDocumento As String
    Public Property numeroDocumento As String
    Public Property estado As String
    Public Property condicion As String
    Public Property direccion As String
    Public Property ubigeo As String
    Public Property viaTipo As String
    Public Property viaNombre As String
    Public Property zonaCodigo As String
    Public Property zonaTipo As String
    Public Property numero As String
    Public Property interior As String
    Public Property lote As String
    Public Property dpto As String
    Public Property manzana As String
    Public Property kilometro As String
    Public Property distrito As String
    Public Property provincia As String
    Public Property departamento As String
    ''' <summary>
    ''' These name parts exist only on Persona, and nothing here keeps them consistent with nombre.
    ''' </summary>
    Public Property apellidoPaterno As String
    Public Property apellidoMaterno As String
    Public Property nombres As String
End Class

''' <summary>
''' Its properties match Persona's first twenty one for one, so values can be copied between the two
''' by name.
''' </summary>
Public Class Empresa
    Public Property nombre As String
    Public Property tipoDocumento As String
    Public Property numeroDocumento As String
    Public Property estado As String
    Public Property condicion As String
    Public Property direccion As String
    Public Property ubigeo As String
    Public Property viaTipo As String
    Public Property viaNombre As String
    Public Property zonaCodigo As String
    Public Property zonaTipo As String
    Public Property numero As String
    Public Property interior As String
    Public Property lote As String
    Public Property dpto As String
    Public Property manzana As String
    Public Property kilometro As String
    Public Property distrito As String
    Public Property provincia As String
    Public Property departamento As String
End Class
