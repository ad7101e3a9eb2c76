''' <summary>
''' Carries one ticket record as auto-implemented properties with no logic. An unset DateTime
''' property reads as DateTime's default value rather than Nothing, and the paired Descripcion
''' strings are never derived from those dates here.
''' </summary>
Public Class IncidenteTicket_BE

	Public Property Ticket As Integer
	Public Property IdIncidente As Integer

	Public Property IdSucursal As Integer
	Public Property IdPersonaEmpleado As Integer

	Public Property Tecnico As String
	Public Property Estado As String

	Public Property FechaEmision As DateTime
	Public Property DescripcionFechaEmision As String

	Public Property FechaEstimadaFin As DateTime

	Public Property FechaFinTecnico As DateTime
	Public Property DescripcionFinTecnico As String

	Public Property FechaAceptacionSolic As DateTime
	Public Property DescripcionAceptacionSolic As String

	Public Property IdAuditoria As Integer
	Public Property IdEmpresa As Integer
	Public Property Codigo_Usuario As String


End Class
