''' <summary>
''' Five auto-implemented properties with no logic. Numbers default to 0 and strings to Nothing.
''' </summary>
Public Class ConceptosImportaciones_BE
public property idimportacion_concepto as Integer
public property concepto as String
public property abreviado as String
public property idauditoria as Integer
public property codigo_estado as String
End Class
