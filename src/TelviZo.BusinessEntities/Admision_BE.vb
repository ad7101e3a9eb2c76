''' <summary>
''' Plain record; unset Date properties hold Date.MinValue, not Nothing, so check for that before
''' treating a date as entered.
''' </summary>
Public Class Admision_BE

    Public Property Codigo_Admision As Int32
    Public Property Fecha_Admision As Date

    Public Property Apellido_Paterno As String
    Public Property Apellido_Materno As String
    Public Property Nombres As String
    Public Property Email As String
    Public Property Domicilio As String
    Public Property Codigo_Ubigeo As Int32
    Public Property Telefonos As String
    Public Property Movil As String

    Public Property Tipo_Identidad As String
    Public Property Numero_Identidad As String
    Public Property Fecha_Nacimiento As Date
    Public Property Sexo As String

    Public Property Referido_Por As String
    Public Property Centro_Laboral_Estudio As String
    Public Property Tiene_Hijos As String

    ''' <summary>
    ''' The S / N flags are Strings, not Booleans; each *_Especifica field pairs with the flag just
    ''' above it.
    ''' </summary>
    Public Property Enfermedad_Respiratoria As String 'S / N
    Public Property Enfermedad_Respiratoria_Especifica As String
    Public Property Enfermedad_Cardiaca As String 'S / N
    Public Property Enfermedad_Cardiaca_Especifica As String
    Public Property Operaciones_Recientes As String 'S / N
    Public Property Operaciones_Recientes_Especifica As String
    Public Property Otros As String 'S / N
    Public Property Otros_Especifica As String

    Public Property Flag_Docente As String 'S / N
    'este campo ayudaría a identificar– orientar el análisis de matriculas y planificación de docentes
    'SE MARCARÍA EN EL MÓDULO DE MATRÍCULAS

    Public Property Codigo_Estado As String
    Public Property IdAuditoria As Int32

    ''' <summary>
    ''' Codigo_Alumno is a String while Codigo_Admision is an Int32, so the two codes cannot be
    ''' compared directly.
    ''' </summary>
    Public Property Codigo_Alumno As String
End Class
