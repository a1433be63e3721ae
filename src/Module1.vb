''' <summary>
''' Declares project-wide public variables, shared by any code in the project, grouped by type with
''' no initial values.
''' </summary>
Module Module1
    ''' <summary>
    ''' The single trailing As clause types every name here as String, so each starts as Nothing.
    ''' </summary>
    Public VersionActual, VersionOnline, total1, total2, total3, total4, total5, total6, total7, total8, total9, total10, total11, total12, total13, total14, total15, total16, total17, total18, total19, textotemp, textotemp2, textotemp3, textoFactura, tempvalue, tempclave As String
    ''' <summary>
    ''' All are Integer and start at 0.
    ''' </summary>
    Public preciof, precio1, precio2, precio3, precio4, precio5, precio6, precio7, precio8, precio9, precio10, precio11, precio12, precio13, precio14, precio15, precio16, precio17, precio18, precio19, numero As Integer
    ''' <summary>
    ''' All are Boolean and start as False until assigned.
    ''' </summary>
    Public cambios, posiblefacturar, problema, pr1, pr2, pr3, pr4, pr5, pr6, pr7, pr8, pr9, pr10, pr11, pr12, pr13, pr14, pr15, pr16, pr17, pr18, pr19, mensaje, proximo, ventanaproximo, ventanaalerta, paneltemp, enmenu, msgalerta, activado As Boolean
End Module
