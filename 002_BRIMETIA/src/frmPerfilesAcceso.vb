' Edits one employee's access profile: a password and three Y/N flags in the CLAVE table, plus an
' "R" or "O" code for each screen in the ACCESO table. Each screen is a fixed Spanish label that
' sits in List1 when its code is "R" and in List2 when it is "O", and Command1 and Command2 move
' the selected label between the two lists. Pressing Enter on a code in Text1 runs Bus_Emp_Niv,
' which loads the employee, level and flags and then calls Bus_Emp_Acc to lay out the labels from
' the stored ACCESO row. Once a lookup has run, choosing a level in Combo1 runs Bus_Niv_Conc,
' which lays the labels out from a fixed per-level template instead. btActualizar_Click turns the
' lists back into codes in the n-prefixed fields, writes both tables and adds an AUDITORIA row.
' Labels are matched as exact strings in Limpiar, Bus_Niv_Conc, Bus_Emp_Acc and
' btActualizar_Click, so a label edited in one place must be edited identically in all four.
Imports ADODB

''' <summary>
''' The form's fields live as long as the form and carry over from one lookup to the next; Limpiar
''' resets only the controls, so a field whose label is absent from both lists at save time still
''' holds whatever an earlier lookup or template gave it.
''' </summary>
Public Class frmPerfilesAcceso
    ''' <summary>
    ''' Holds the access level as a String, although the code assigns it whole numbers (50, 55, 65,
    ''' 75, 85, 99) and reads it from CLAVE.Nivel. Comparisons such as nNivAcceso = 55 use implicit
    ''' numeric conversion, so a stored "55" matches. The save step writes it into SQL inside
    ''' quotes, e.g. NIVEL = '65'.
    ''' </summary>
    Dim nNivAcceso As String
    ''' <summary>
    ''' Starts False and is set to True on every path through Bus_Emp_Niv; no statement here sets it
    ''' back to False. While it is False, a Combo1 change reloads ACCESO through Bus_Emp_Acc; once
    ''' it is True, a Combo1 change applies a template through Bus_Niv_Conc.
    ''' </summary>
    Dim nValidBusc As Boolean

    ''' <summary>
    ''' nIncluir, nModific and nElimina receive "Y" or "N" from Check1, Check2 and Check3 when
    ''' saving. They are written to the CLAVE columns INCLUIR, MODIFICAR and ELIMINAR and copied to
    ''' PrivINC, PrivMOD and PrivELI.
    ''' </summary>
    Dim nIncluir As String
    Dim nModific As String
    Dim nElimina As String
    ''' <summary>
    ''' From here on, each field holds the "R" or "O" code for one ACCESO column, and the pairing
    ''' goes by label rather than by name. The column is the field name without its leading n, with
    ''' these exceptions: nMANLAB is written to MANTLAB, nPENALIZA to PENALEMP, and nClave to the
    ''' ACCESO column CLAVE, which is separate from the CLAVE table. A field that hasn't been
    ''' assigned is Nothing and becomes an empty string when concatenated into the UPDATE text.
    ''' </summary>
    Dim nREGCLIE As String
    Dim nREGEXAM As String
    Dim nASIGSOB As String
    Dim nVTAORD As String
    Dim nVTADIR As String
    Dim nPRESU As String
    Dim nCAJA As String
    Dim nDEVCLIE As String
    Dim nCierdia As String
    Dim nREICLIE As String
    Dim nDESINORD As String
    Dim nSALIINV As String
    Dim nMONTAJE As String
    Dim nREIMFAC As String
    Dim nREIMORD As String
    Dim nREIMNCR As String
    Dim nREIMABO As String
    Dim nCOMPROV As String
    Dim nDEVPROV As String
    Dim nNCPROV As String
    Dim nLIBRCOM As String
    Dim nACTPREC As String
    Dim nENVSOBR As String
    Dim nOTRAACT As String
    Dim nCierMES As String
    Dim nAJUSINV As String
    Dim nClave As String
    Dim nAJUSRES As String
    Dim nSINCRSIS As String
    Dim nCONSORD As String
    Dim nCONSVTA As String
    Dim nCONSPRO As String
    Dim nIMPART As String
    Dim nIMPVALO As String
    Dim nIMPMONINV As String
    Dim nIMPRESE As String
    Dim nIMPEACVSVE As String
    Dim nIMPRESDIA As String
    Dim nIMPETIQ As String
    Dim nIMPLIBINV As String
    Dim nIMPCOSRENT As String
    Dim nIMPCOSVTA As String
    Dim nIMPROTAVTA As String
    Dim nIMPVTATPOT As String
    Dim nIMPANVTAME As String
    Dim nIMPREVTAME As String
    Dim nIMPCOMISVT As String
    Dim nIMPLIBRVTA As String
    Dim nIMPANALVTA As String
    Dim nIMPSOBPEND As String
    Dim nIMPDESINC As String
    Dim nIMPORDLAB As String
    Dim nIMPTRAREP As String
    Dim nIMPPLANTRA As String
    Dim nIMPAJUSINV As String
    Dim nIMPENTMER As String
    Dim nIMPCAJPAG As String
    Dim nIMPNCDEV As String
    Dim nIMPLISTCLI As String
    Dim nMANMONE As String
    Dim nMANTARJ As String
    Dim nMANTBAN As String
    Dim nMANCLIE As String
    Dim nMANINGEM As String
    Dim nMANCARG As String
    Dim nMANPROF As String
    Dim nMANLINSUB As String
    Dim nMANCOLOR As String
    Dim nMANCASPRO As String
    Dim nMANPRODU As String
    Dim nMANCOSTO As String
    Dim nMANREGCON As String
    Dim nMANLAB As String
    Dim nASISPANT As String
    Dim nASISIMPR As String
    Dim nIMPFISCA As String
    Dim nAUTDESC As String
    Dim nPENALIZA As String

    ''' <summary>
    ''' Replaces both lists with the fixed template for the level in nNivAcceso and gives the field
    ''' paired with each label a code. Only levels 55, 65 and 99 have branches, so any other level,
    ''' such as the 50 set for an unknown employee, leaves both lists empty after the clear.
    ''' btActualizar_Click later recomputes every field from the list its label is in, so the lists,
    ''' not these assignments, decide what gets saved.
    ''' </summary>
    Public Sub Bus_Niv_Conc()
        ' Clearing first keeps the template from mixing with labels from an earlier lookup; moves
        ' the user made before choosing a level are discarded here.
        List1.Items.Clear()
        List2.Items.Clear()

        ' Vendor template: labels for opening clients, orders, sales and quotes go to List2 as
        ' "O", and most administrative, banking and reprint labels go to List1 as "R".
        If nNivAcceso = 55 Then 'PERFIL VENDEDOR

            List2.Items.Add("Apertura de Cliente")
            nREGCLIE = "O"
            List2.Items.Add("Depósitos de inventario")
            nREGEXAM = "O"
            List2.Items.Add("Almacén de inventario")
            nASIGSOB = "O"
            List2.Items.Add("Ventas de pedidos")
            nVTAORD = "O"
            List2.Items.Add("Ventas a créditos")
            nVTADIR = "O"
            List2.Items.Add("Presupuesto de Ventas")
            nPRESU = "O"
            ' Worked contrast between levels: "Estado de cuentas por cobrar" lands in List1 with
            ' nCAJA = "R" at level 55, but in List2 with "O" at levels 65 and 99.
            List1.Items.Add("Estado de cuentas por cobrar")
            nCAJA = "R"
            List1.Items.Add("Devoluciones de Clientes")
            nDEVCLIE = "R"
            List1.Items.Add("Cierre del Dia")
            nCierdia = "R"
            List1.Items.Add("Reintegro de Dinero")
            nREICLIE = "R"
            List1.Items.Add("Desincorporación de pedidos")
            nDESINORD = "R"
            List1.Items.Add("Salidas del Inventario/Ajustes Especiales")
            nSALIINV = "R"
            List2.Items.Add("Estado de cuentas por pagar")
            nMONTAJE = "O"
            List1.Items.Add("Reimpresión de Factura. O/Trabajo")
            nREIMORD = "R"
            List1.Items.Add("Reimpresión Notas de Crédito")
            nREIMNCR = "R"
            List1.Items.Add("Reimpresión Recibos de Abonos")
            nREIMABO = "R"
            List1.Items.Add("Compras a Proveedores | .txt IVA | resume IVA, ISLR")
            nCOMPROV = "R"
            List1.Items.Add("Devoluciones a Proveedores")
            nDEVPROV = "R"
            List1.Items.Add("Notas de Crédito a Proveedores")
            nNCPROV = "R"
            List1.Items.Add("Libro de Compras")
            nLIBRCOM = "R"
            List1.Items.Add("Actualización de Precios")
            nACTPREC = "R"
            List2.Items.Add("Fijación tasa cambiaria")
            nOTRAACT = "O"
            List2.Items.Add("Cierre de Mes")
            nCierMES = "O"
            List1.Items.Add("Ajustes del Inventario")
            nAJUSINV = "R"
            ' "Seguridad perfil de usuario" is "R" at levels 55 and 65; only the level-99 template
            ' puts it in List2 as "O".
            List1.Items.Add("Seguridad perfil de usuario")
            nClave = "R"
            List2.Items.Add("Ajustes de Reservados")
            nAJUSRES = "O"
            List2.Items.Add("Conceptos de pagos a proveedor")
            nSINCRSIS = "O"
            List2.Items.Add("Conceptos de gastos varios")
            nCONSORD = "O"
            List2.Items.Add("Consultas por Pantalla de Ventas")
            nCONSVTA = "O"
            List2.Items.Add("Consultas de Productos")
            nCONSPRO = "O"
            List2.Items.Add("Impresión Listado de Artículos")
            nIMPART = "O"
            List1.Items.Add("Impresión Movimientos del Inventario")
            nIMPMONINV = "R"
            List2.Items.Add("Impresión Artículos Reservados")
            nIMPRESE = "O"
            List1.Items.Add("Impresión Exist. Actual Vs Ventas de Mes")
            nIMPEACVSVE = "R"
            List2.Items.Add("Impresión Etiquetas de Productos")
            nIMPETIQ = "O"
            List2.Items.Add("Impresión Libro de Inventario")
            nIMPLIBINV = "O"
            List2.Items.Add("Pre-Cargas en Compras de Proveedores")
            nIMPCOSRENT = "O"
            List2.Items.Add("Impresión Productos sin Rotación en Ventas")
            nIMPROTAVTA = "O"
            List2.Items.Add("Impresión Movimientos/Vetnas x Tipo/Transacción")
            nIMPVTATPOT = "O"
            List2.Items.Add("Impresión Analisis de Ventas Mensual")
            nIMPANVTAME = "O"
            List2.Items.Add("Impresión Comisión en Ventas")
            nIMPCOMISVT = "O"
            List2.Items.Add("Impresión Libro de Ventas")
            nIMPLIBRVTA = "O"
            List2.Items.Add("Impresión  cuentas por cobrar a clientes")
            nIMPSOBPEND = "O"
            ' "Gasto varios" stays in List1 as "R" in all three templates, so no level starts with
            ' this item on the "O" side.
            List1.Items.Add("Gasto varios")
            nIMPDESINC = "R"
            List2.Items.Add("Orden de pago a proveedor")
            nIMPORDLAB = "O"
            List2.Items.Add("Mantenimiento de Cuentas Bancarias")
            nIMPTRAREP = "O"
            List2.Items.Add("Formato de cheques")
            nIMPPLANTRA = "O"
            List1.Items.Add("Impresión Listado Ajustes del Inventario")
            nIMPAJUSINV = "R"
            List2.Items.Add("Impresión Mant. Entrada de Mercancia")
            nIMPENTMER = "O"
            List2.Items.Add("Impresión Cajas y Pagos")
            nIMPCAJPAG = "O"
            List1.Items.Add("Configuración de impresoras")
            nIMPNCDEV = "R"
            List1.Items.Add("Ajustes adicional en cuadre de caja")
            nMANMONE = "R"
            List2.Items.Add("Mantenimiento de Tarjetas")
            nMANTARJ = "O"
            List2.Items.Add("Mantenimiento de Bancos")
            nMANTBAN = "O"
            List2.Items.Add("Mantenimiento de Proveedor")
            nMANCLIE = "O"
            List1.Items.Add("Mantenimiento Ingreso de Empleados")
            nMANINGEM = "R"
            List1.Items.Add("Mantenimiento Cargos de Empleados")
            nMANCARG = "R"
            List1.Items.Add("Transacciones Bancarias")
            nMANPROF = "R"
            List1.Items.Add("Conciliación Bancaria")
            nMANLINSUB = "R"
            List1.Items.Add("Mantenimiento de cuentas de correo y notificación")
            nMANCOLOR = "R"
            List1.Items.Add("Mantenimiento de marcas en productos")
            nMANCASPRO = "R"
            List1.Items.Add("Mantenimiento de Productos y Tipos")
            nMANPRODU = "R"
            List1.Items.Add("Operaciones con cheque")
            nMANCOSTO = "R"
            List1.Items.Add("Configuración del sistema y controles iniciales")
            nMANREGCON = "R"
            List1.Items.Add("Impresión de Transferencia")
            nMANLAB = "R"
            List2.Items.Add("Impresión de Cheques emitidos y disponible")
            nASISPANT = "O"
            List2.Items.Add("Consultas por Impresora de Asistencia del Personal")
            nASISIMPR = "O"

        ElseIf nNivAcceso = 65 Then 'PERFIL GERENTE
            ' Manager template: it adds the same labels in the same order as the vendor branch but
            ' changes their side. Receivables, client returns, the daily close, reprints and the
            ' supplier purchase labels move to List2. Price updates, the exchange-rate label, the
            ' month close, product labels, inventory book, Tarjetas and Bancos move to List1.
            List2.Items.Add("Apertura de Cliente")
            nREGCLIE = "O"
            List2.Items.Add("Depósitos de inventario")
            nREGEXAM = "O"
            List2.Items.Add("Almacén de inventario")
            nASIGSOB = "O"
            List2.Items.Add("Ventas de pedidos")
            nVTAORD = "O"
            List2.Items.Add("Ventas a créditos")
            nVTADIR = "O"
            List2.Items.Add("Presupuesto de Ventas")
            nPRESU = "O"
            List2.Items.Add("Estado de cuentas por cobrar")
            nCAJA = "O"
            List2.Items.Add("Devoluciones de Clientes")
            nDEVCLIE = "O"
            List2.Items.Add("Cierre del Dia")
            nCierdia = "O"
            List1.Items.Add("Reintegro de Dinero")
            nREICLIE = "O"
            List2.Items.Add("Desincorporación de pedidos")
            nDESINORD = "O"
            List1.Items.Add("Salidas del Inventario/Ajustes Especiales")
            nSALIINV = "R"
            List2.Items.Add("Estado de cuentas por pagar")
            nMONTAJE = "O"
            List2.Items.Add("Reimpresión de Factura. O/Trabajo")
            nREIMORD = "O"
            List2.Items.Add("Reimpresión Notas de Crédito")
            nREIMNCR = "O"
            List2.Items.Add("Reimpresión Recibos de Abonos")
            nREIMABO = "O"
            List2.Items.Add("Compras a Proveedores | .txt IVA | resume IVA, ISLR")
            nCOMPROV = "O"
            List2.Items.Add("Devoluciones a Proveedores")
            nDEVPROV = "O"
            List2.Items.Add("Notas de Crédito a Proveedores")
            nNCPROV = "O"
            List2.Items.Add("Libro de Compras")
            nLIBRCOM = "O"
            List1.Items.Add("Actualización de Precios")
            nACTPREC = "R"
            List1.Items.Add("Fijación tasa cambiaria")
            nOTRAACT = "R"
            List1.Items.Add("Cierre de Mes")
            nCierMES = "R"
            List1.Items.Add("Ajustes del Inventario")
            nAJUSINV = "R"
            List1.Items.Add("Seguridad perfil de usuario")
            nClave = "R"
            List2.Items.Add("Ajustes de Reservados")
            nAJUSRES = "O"
            List2.Items.Add("Conceptos de pagos a proveedor")
            nSINCRSIS = "O"
            List2.Items.Add("Conceptos de gastos varios")
            nCONSORD = "O"
            List2.Items.Add("Consultas por Pantalla de Ventas")
            nCONSVTA = "O"
            List2.Items.Add("Consultas de Productos")
            nCONSPRO = "O"
            List2.Items.Add("Impresión Listado de Artículos")
            nIMPART = "O"
            List1.Items.Add("Impresión Movimientos del Inventario")
            nIMPMONINV = "R"
            List2.Items.Add("Impresión Artículos Reservados")
            nIMPRESE = "O"
            List1.Items.Add("Impresión Exist. Actual Vs Ventas de Mes")
            nIMPEACVSVE = "R"
            ' Example of a label that goes the other way from the vendor template: product labels
            ' are "O" at level 55 but "R" here at level 65.
            List1.Items.Add("Impresión Etiquetas de Productos")
            nIMPETIQ = "R"
            List1.Items.Add("Impresión Libro de Inventario")
            nIMPLIBINV = "R"
            List1.Items.Add("Pre-Cargas en Compras de Proveedores")
            nIMPCOSRENT = "R"
            List1.Items.Add("Impresión Productos sin Rotación en Ventas")
            nIMPROTAVTA = "R"
            List2.Items.Add("Impresión Movimientos/Vetnas x Tipo/Transacción")
            nIMPVTATPOT = "O"
            List2.Items.Add("Impresión Analisis de Ventas Mensual")
            nIMPANVTAME = "O"
            List2.Items.Add("Impresión Comisión en Ventas")
            nIMPCOMISVT = "O"
            List2.Items.Add("Impresión Libro de Ventas")
            nIMPLIBRVTA = "O"
            List2.Items.Add("Impresión  cuentas por cobrar a clientes")
            nIMPSOBPEND = "O"
            List1.Items.Add("Gasto varios")
            nIMPDESINC = "R"
            List2.Items.Add("Orden de pago a proveedor")
            nIMPORDLAB = "O"
            List2.Items.Add("Mantenimiento de Cuentas Bancarias")
            nIMPTRAREP = "O"
            List2.Items.Add("Formato de cheques")
            nIMPPLANTRA = "O"
            List1.Items.Add("Impresión Listado Ajustes del Inventario")
            nIMPAJUSINV = "R"
            List1.Items.Add("Impresión Mant. Entrada de Mercancia")
            nIMPENTMER = "R"
            List1.Items.Add("Impresión Cajas y Pagos")
            nIMPCAJPAG = "R"
            List1.Items.Add("Configuración de impresoras")
            nIMPNCDEV = "R"
            List1.Items.Add("Ajustes adicional en cuadre de caja")
            nMANMONE = "R"
            List1.Items.Add("Mantenimiento de Tarjetas")
            nMANTARJ = "R"
            List1.Items.Add("Mantenimiento de Bancos")
            nMANTBAN = "R"
            List2.Items.Add("Mantenimiento de Proveedor")
            nMANCLIE = "O"
            List1.Items.Add("Mantenimiento Ingreso de Empleados")
            nMANINGEM = "R"
            List1.Items.Add("Mantenimiento Cargos de Empleados")
            nMANCARG = "R"
            List1.Items.Add("Transacciones Bancarias")
            nMANPROF = "R"
            List1.Items.Add("Conciliación Bancaria")
            nMANLINSUB = "R"
            List1.Items.Add("Mantenimiento de cuentas de correo y notificación")
            nMANCOLOR = "R"
            List1.Items.Add("Mantenimiento de marcas en productos")
            nMANCASPRO = "R"
            List1.Items.Add("Mantenimiento de Productos y Tipos")
            nMANPRODU = "R"
            List1.Items.Add("Operaciones con cheque")
            nMANCOSTO = "R"
            List1.Items.Add("Configuración del sistema y controles iniciales")
            nMANREGCON = "R"
            List1.Items.Add("Impresión de Transferencia")
            nMANLAB = "R"
            List2.Items.Add("Impresión de Cheques emitidos y disponible")
            nASISPANT = "O"
            List2.Items.Add("Consultas por Impresora de Asistencia del Personal")
            nASISIMPR = "O"
        ElseIf nNivAcceso = 99 Then 'PERFIL de INFORMATICA y DESARROLLO

            ' Level-99 template: most labels go to List2 as "O". "Gasto varios", "Impresión
            ' Listado Ajustes del Inventario", the printer and system configuration labels,
            ' "Ajustes adicional en cuadre de caja" and the mail-account label still go to List1.
            List2.Items.Add("Apertura de Cliente")
            nREGCLIE = "O"
            List2.Items.Add("Depósitos de inventario")
            nREGEXAM = "O"
            List2.Items.Add("Almacén de inventario")
            nASIGSOB = "O"
            List2.Items.Add("Ventas de pedidos")
            nVTAORD = "O"
            List2.Items.Add("Ventas a créditos")
            nVTADIR = "O"
            List2.Items.Add("Presupuesto de Ventas")
            nPRESU = "O"
            List2.Items.Add("Estado de cuentas por cobrar")
            nCAJA = "O"
            List2.Items.Add("Devoluciones de Clientes")
            nDEVCLIE = "O"
            List2.Items.Add("Cierre del Dia")
            nCierdia = "O"
            List1.Items.Add("Reintegro de Dinero")
            nREICLIE = "O"
            List2.Items.Add("Desincorporación de pedidos")
            nDESINORD = "O"
            List2.Items.Add("Salidas del Inventario/Ajustes Especiales")
            nSALIINV = "O"
            List2.Items.Add("Estado de cuentas por pagar")
            nMONTAJE = "O"
            List2.Items.Add("Reimpresión de Factura. O/Trabajo")
            nREIMORD = "O"
            List2.Items.Add("Reimpresión Notas de Crédito")
            nREIMNCR = "O"
            List2.Items.Add("Reimpresión Recibos de Abonos")
            nREIMABO = "O"
            List2.Items.Add("Compras a Proveedores | .txt IVA | resume IVA, ISLR")
            nCOMPROV = "O"
            List2.Items.Add("Devoluciones a Proveedores")
            nDEVPROV = "O"
            List2.Items.Add("Notas de Crédito a Proveedores")
            nNCPROV = "O"
            List2.Items.Add("Libro de Compras")
            nLIBRCOM = "O"
            List2.Items.Add("Actualización de Precios")
            nACTPREC = "O"
            List2.Items.Add("Fijación tasa cambiaria")
            nOTRAACT = "O"
            List2.Items.Add("Cierre de Mes")
            nCierMES = "O"
            List2.Items.Add("Ajustes del Inventario")
            nAJUSINV = "O"
            List2.Items.Add("Seguridad perfil de usuario")
            nClave = "O"
            List2.Items.Add("Ajustes de Reservados")
            nAJUSRES = "O"
            List2.Items.Add("Conceptos de pagos a proveedor")
            nSINCRSIS = "O"
            List2.Items.Add("Conceptos de gastos varios")
            nCONSORD = "O"
            List2.Items.Add("Consultas por Pantalla de Ventas")
            nCONSVTA = "O"
            List2.Items.Add("Consultas de Productos")
            nCONSPRO = "O"
            List2.Items.Add("Impresión Listado de Artículos")
            nIMPART = "O"
            List2.Items.Add("Impresión Movimientos del Inventario")
            nIMPMONINV = "O"
            List2.Items.Add("Impresión Artículos Reservados")
            nIMPRESE = "O"
            List2.Items.Add("Impresión Exist. Actual Vs Ventas de Mes")
            nIMPEACVSVE = "O"
            List2.Items.Add("Impresión Etiquetas de Productos")
            nIMPETIQ = "O"
            List2.Items.Add("Impresión Libro de Inventario")
            nIMPLIBINV = "O"
            List2.Items.Add("Pre-Cargas en Compras de Proveedores")
            nIMPCOSRENT = "O"
            List2.Items.Add("Impresión Productos sin Rotación en Ventas")
            nIMPROTAVTA = "O"
            List2.Items.Add("Impresión Movimientos/Vetnas x Tipo/Transacción")
            nIMPVTATPOT = "O"
            List2.Items.Add("Impresión Analisis de Ventas Mensual")
            nIMPANVTAME = "O"
            List2.Items.Add("Impresión Comisión en Ventas")
            nIMPCOMISVT = "O"
            List2.Items.Add("Impresión Libro de Ventas")
            nIMPLIBRVTA = "O"
            List2.Items.Add("Impresión  cuentas por cobrar a clientes")
            nIMPSOBPEND = "O"
            List1.Items.Add("Gasto varios")
            nIMPDESINC = "R"
            List2.Items.Add("Orden de pago a proveedor")
            nIMPORDLAB = "O"
            List2.Items.Add("Mantenimiento de Cuentas Bancarias")
            nIMPTRAREP = "O"
            List2.Items.Add("Formato de cheques")
            nIMPPLANTRA = "O"
            List1.Items.Add("Impresión Listado Ajustes del Inventario")
            nIMPAJUSINV = "R"
            List2.Items.Add("Impresión Mant. Entrada de Mercancia")
            nIMPENTMER = "O"
            List2.Items.Add("Impresión Cajas y Pagos")
            nIMPCAJPAG = "O"
            List1.Items.Add("Configuración de impresoras")
            nIMPNCDEV = "R"
            List1.Items.Add("Ajustes adicional en cuadre de caja")
            nMANMONE = "R"
            List2.Items.Add("Mantenimiento de Tarjetas")
            nMANTARJ = "O"
            List2.Items.Add("Mantenimiento de Bancos")
            nMANTBAN = "O"
            List2.Items.Add("Mantenimiento de Proveedor")
            nMANCLIE = "O"
            List2.Items.Add("Mantenimiento Ingreso de Empleados")
            nMANINGEM = "O"
            List2.Items.Add("Mantenimiento Cargos de Empleados")
            nMANCARG = "O"
            List2.Items.Add("Transacciones Bancarias")
            nMANPROF = "O"
            List2.Items.Add("Conciliación Bancaria")
            nMANLINSUB = "O"
            List1.Items.Add("Mantenimiento de cuentas de correo y notificación")
            nMANCOLOR = "R"
            List2.Items.Add("Mantenimiento de marcas en productos")
            nMANCASPRO = "O"
            List2.Items.Add("Mantenimiento de Productos y Tipos")
            nMANPRODU = "O"
            List2.Items.Add("Operaciones con cheque")
            nMANCOSTO = "O"
            ' "Configuración del sistema y controles iniciales" is placed in List1 as "R" by all
            ' three templates, so switching levels never moves it.
            List1.Items.Add("Configuración del sistema y controles iniciales")
            nMANREGCON = "R"
            List2.Items.Add("Impresión de Transferencia")
            nMANLAB = "O"
            List2.Items.Add("Impresión de Cheques emitidos y disponible")
            nASISPANT = "O"
            List2.Items.Add("Consultas por Impresora de Asistencia del Personal")
            nASISIMPR = "O"
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds both lists from the employee's stored ACCESO row. Each column equal to "R" puts its
    ''' label in List1, and any other value, "O" included, puts it in List2. When no row exists for
    ''' the code in Text1, the lists are not cleared and keep whatever Limpiar or an earlier step
    ''' left. It is called at the end of Bus_Emp_Niv and from Combo1_SelectedIndexChanged before any
    ''' lookup has set nValidBusc.
    ''' </summary>
    Public Sub Bus_Emp_Acc()
        Dim rsAcc As Recordset
        Try
            ' rsAcc takes the object held in Rx. The query below embeds Text1 with each single
            ' quote doubled, so a quote in the code stays inside the SQL string literal.
            rsAcc = Rx
            rsAcc.Open("Select *FROM ACCESO Where Usuario = '" & Replace(Text1.Text, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            ' EOF being False right after Open means at least one row matched; only the current,
            ' first row's columns are read.
            If rsAcc.EOF = False Then
                ' The lists are cleared only once a row is known to exist, so a failed lookup
                ' doesn't wipe the lists the user is looking at.
                List1.Items.Clear()
                List2.Items.Clear()
                ' The equality test is strict: only exactly "R" goes to List1. These tests run in
                ' the same order as the labels in Limpiar, which keeps the display order stable.
                ' btActualizar_Click matches by text, so it doesn't depend on this order.
                If rsAcc!REGCLIE = "R" Then
                    List1.Items.Add("Apertura de Cliente")
                Else
                    List2.Items.Add("Apertura de Cliente")
                End If
                If rsAcc!REGEXAM = "R" Then
                    List1.Items.Add("Depósitos de inventario")
                Else
                    List2.Items.Add("Depósitos de inventario")
                End If
                If rsAcc!ASIGSOB = "R" Then
                    List1.Items.Add("Almacén de inventario")
                Else
                    List2.Items.Add("Almacén de inventario")
                End If
                If rsAcc!VTAORD = "R" Then
                    List1.Items.Add("Ventas de pedidos")
                Else
                    List2.Items.Add("Ventas de pedidos")
                End If
                If rsAcc!VTADIR = "R" Then
                    List1.Items.Add("Ventas a créditos")
                Else
                    List2.Items.Add("Ventas a créditos")
                End If
                If rsAcc!PRESU = "R" Then
                    List1.Items.Add("Presupuesto de Ventas")
                Else
                    List2.Items.Add("Presupuesto de Ventas")
                End If
                ' The CAJA column is shown under "Estado de cuentas por cobrar"; it is the same
                ' pairing that btActualizar_Click uses when it writes nCAJA back to CAJA.
                If rsAcc!CAJA = "R" Then
                    List1.Items.Add("Estado de cuentas por cobrar")
                Else
                    List2.Items.Add("Estado de cuentas por cobrar")
                End If
                If rsAcc!DEVCLIE = "R" Then
                    List1.Items.Add("Devoluciones de Clientes")
                Else
                    List2.Items.Add("Devoluciones de Clientes")
                End If
                If rsAcc!Cierdia = "R" Then
                    List1.Items.Add("Cierre del Dia")
                Else
                    List2.Items.Add("Cierre del Dia")
                End If
                If rsAcc!REICLIE = "R" Then
                    List1.Items.Add("Reintegro de Dinero")
                Else
                    List2.Items.Add("Reintegro de Dinero")
                End If

                If rsAcc!DESINORD = "R" Then
                    List1.Items.Add("Desincorporación de pedidos")
                Else
                    List2.Items.Add("Desincorporación de pedidos")
                End If
                If rsAcc!SALIINV = "R" Then
                    List1.Items.Add("Salidas del Inventario/Ajustes Especiales")
                Else
                    List2.Items.Add("Salidas del Inventario/Ajustes Especiales")
                End If
                If rsAcc!MONTAJE = "R" Then
                    List1.Items.Add("Estado de cuentas por pagar")
                Else
                    List2.Items.Add("Estado de cuentas por pagar")
                End If
                If rsAcc!REIMORD = "R" Then
                    List1.Items.Add("Reimpresión de Factura. O/Trabajo")
                Else
                    List2.Items.Add("Reimpresión de Factura. O/Trabajo")
                End If
                If rsAcc!REIMNCR = "R" Then
                    List1.Items.Add("Reimpresión Notas de Crédito")
                Else
                    List2.Items.Add("Reimpresión Notas de Crédito")
                End If
                If rsAcc!REIMABO = "R" Then
                    List1.Items.Add("Reimpresión Recibos de Abonos")
                Else
                    List2.Items.Add("Reimpresión Recibos de Abonos")
                End If
                If rsAcc!COMPROV = "R" Then
                    List1.Items.Add("Compras a Proveedores | .txt IVA | resume IVA, ISLR")
                Else
                    List2.Items.Add("Compras a Proveedores | .txt IVA | resume IVA, ISLR")
                End If
                If rsAcc!DEVPROV = "R" Then
                    List1.Items.Add("Devoluciones a Proveedores")
                Else
                    List2.Items.Add("Devoluciones a Proveedores")
                End If
                If rsAcc!NCPROV = "R" Then
                    List1.Items.Add("Notas de Crédito a Proveedores")
                Else
                    List2.Items.Add("Notas de Crédito a Proveedores")
                End If
                If rsAcc!LIBRCOM = "R" Then
                    List1.Items.Add("Libro de Compras")
                Else
                    List2.Items.Add("Libro de Compras")
                End If
                If rsAcc!ACTPREC = "R" Then
                    List1.Items.Add("Actualización de Precios")
                Else
                    List2.Items.Add("Actualización de Precios")
                End If
                If rsAcc!OTRAACT = "R" Then
                    List1.Items.Add("Fijación tasa cambiaria")
                Else
                    List2.Items.Add("Fijación tasa cambiaria")
                End If
                If rsAcc!CierMES = "R" Then
                    List1.Items.Add("Cierre de Mes")
                Else
                    List2.Items.Add("Cierre de Mes")
                End If
                If rsAcc!AJUSINV = "R" Then
                    List1.Items.Add("Ajustes del Inventario")
                Else
                    List2.Items.Add("Ajustes del Inventario")
                End If
                ' The ACCESO column CLAVE stores the code for "Seguridad perfil de usuario"; it is
                ' unrelated to the encrypted password kept in the CLAVE table.
                If rsAcc!Clave = "R" Then
                    List1.Items.Add("Seguridad perfil de usuario")
                Else
                    List2.Items.Add("Seguridad perfil de usuario")
                End If
                If rsAcc!AJUSRES = "R" Then
                    List1.Items.Add("Ajustes de Reservados")
                Else
                    List2.Items.Add("Ajustes de Reservados")
                End If
                If rsAcc!SINCRSIS = "R" Then
                    List1.Items.Add("Conceptos de pagos a proveedor")
                Else
                    List2.Items.Add("Conceptos de pagos a proveedor")
                End If
                If rsAcc!CONSORD = "R" Then
                    List1.Items.Add("Conceptos de gastos varios")
                Else
                    List2.Items.Add("Conceptos de gastos varios")
                End If
                If rsAcc!CONSVTA = "R" Then
                    List1.Items.Add("Consultas por Pantalla de Ventas")
                Else
                    List2.Items.Add("Consultas por Pantalla de Ventas")
                End If
                If rsAcc!CONSPRO = "R" Then
                    List1.Items.Add("Consultas de Productos")
                Else
                    List2.Items.Add("Consultas de Productos")
                End If
                If rsAcc!IMPART = "R" Then
                    List1.Items.Add("Impresión Listado de Artículos")
                Else
                    List2.Items.Add("Impresión Listado de Artículos")
                End If
                If rsAcc!IMPMONINV = "R" Then
                    List1.Items.Add("Impresión Movimientos del Inventario")
                Else
                    List2.Items.Add("Impresión Movimientos del Inventario")
                End If
                If rsAcc!IMPRESE = "R" Then
                    List1.Items.Add("Impresión Artículos Reservados")
                Else
                    List2.Items.Add("Impresión Artículos Reservados")
                End If
                If rsAcc!IMPEACVSVE = "R" Then
                    List1.Items.Add("Impresión Exist. Actual Vs Ventas de Mes")
                Else
                    List2.Items.Add("Impresión Exist. Actual Vs Ventas de Mes")
                End If
                If rsAcc!IMPETIQ = "R" Then
                    List1.Items.Add("Impresión Etiquetas de Productos")
                Else
                    List2.Items.Add("Impresión Etiquetas de Productos")
                End If
                If rsAcc!IMPLIBINV = "R" Then
                    List1.Items.Add("Impresión Libro de Inventario")
                Else
                    List2.Items.Add("Impresión Libro de Inventario")
                End If
                If rsAcc!IMPCOSRENT = "R" Then
                    List1.Items.Add("Pre-Cargas en Compras de Proveedores")
                Else
                    List2.Items.Add("Pre-Cargas en Compras de Proveedores")
                End If
                If rsAcc!IMPROTAVTA = "R" Then
                    List1.Items.Add("Impresión Productos sin Rotación en Ventas")
                Else
                    List2.Items.Add("Impresión Productos sin Rotación en Ventas")
                End If
                If rsAcc!IMPVTATPOT = "R" Then
                    List1.Items.Add("Impresión Movimientos/Vetnas x Tipo/Transacción")
                Else
                    List2.Items.Add("Impresión Movimientos/Vetnas x Tipo/Transacción")
                End If
                If rsAcc!IMPANVTAME = "R" Then
                    List1.Items.Add("Impresión Analisis de Ventas Mensual")
                Else
                    List2.Items.Add("Impresión Analisis de Ventas Mensual")
                End If

                If rsAcc!IMPCOMISVT = "R" Then
                    List1.Items.Add("Impresión Comisión en Ventas")
                Else
                    List2.Items.Add("Impresión Comisión en Ventas")
                End If
                If rsAcc!IMPLIBRVTA = "R" Then
                    List1.Items.Add("Impresión Libro de Ventas")
                Else
                    List2.Items.Add("Impresión Libro de Ventas")
                End If
                If rsAcc!IMPSOBPEND = "R" Then
                    List1.Items.Add("Impresión  cuentas por cobrar a clientes")
                Else
                    List2.Items.Add("Impresión  cuentas por cobrar a clientes")
                End If
                If rsAcc!IMPDESINC = "R" Then
                    List1.Items.Add("Gasto varios")
                Else
                    List2.Items.Add("Gasto varios")
                End If
                If rsAcc!IMPORDLAB = "R" Then
                    List1.Items.Add("Orden de pago a proveedor")
                Else
                    List2.Items.Add("Orden de pago a proveedor")
                End If
                If rsAcc!IMPTRAREP = "R" Then
                    List1.Items.Add("Mantenimiento de Cuentas Bancarias")
                Else
                    List2.Items.Add("Mantenimiento de Cuentas Bancarias")
                End If
                If rsAcc!IMPPLANTRA = "R" Then
                    List1.Items.Add("Formato de cheques")
                Else
                    List2.Items.Add("Formato de cheques")
                End If
                If rsAcc!IMPAJUSINV = "R" Then
                    List1.Items.Add("Impresión Listado Ajustes del Inventario")
                Else
                    List2.Items.Add("Impresión Listado Ajustes del Inventario")
                End If
                If rsAcc!IMPENTMER = "R" Then
                    List1.Items.Add("Impresión Mant. Entrada de Mercancia")
                Else
                    List2.Items.Add("Impresión Mant. Entrada de Mercancia")
                End If
                If rsAcc!IMPCAJPAG = "R" Then
                    List1.Items.Add("Impresión Cajas y Pagos")
                Else
                    List2.Items.Add("Impresión Cajas y Pagos")
                End If
                If rsAcc!IMPNCDEV = "R" Then
                    List1.Items.Add("Configuración de impresoras")
                Else
                    List2.Items.Add("Configuración de impresoras")
                End If
                If rsAcc!MANMONE = "R" Then
                    List1.Items.Add("Ajustes adicional en cuadre de caja")
                Else
                    List2.Items.Add("Ajustes adicional en cuadre de caja")
                End If
                If rsAcc!MANTARJ = "R" Then
                    List1.Items.Add("Mantenimiento de Tarjetas")
                Else
                    List2.Items.Add("Mantenimiento de Tarjetas")
                End If
                If rsAcc!MANTBAN = "R" Then
                    List1.Items.Add("Mantenimiento de Bancos")
                Else
                    List2.Items.Add("Mantenimiento de Bancos")
                End If
                If rsAcc!MANCLIE = "R" Then
                    List1.Items.Add("Mantenimiento de Proveedor")
                Else
                    List2.Items.Add("Mantenimiento de Proveedor")
                End If
                If rsAcc!MANINGEM = "R" Then
                    List1.Items.Add("Mantenimiento Ingreso de Empleados")
                Else
                    List2.Items.Add("Mantenimiento Ingreso de Empleados")
                End If
                If rsAcc!MANCARG = "R" Then
                    List1.Items.Add("Mantenimiento Cargos de Empleados")
                Else
                    List2.Items.Add("Mantenimiento Cargos de Empleados")
                End If
                If rsAcc!MANPROF = "R" Then
                    List1.Items.Add("Transacciones Bancarias")
                Else
                    List2.Items.Add("Transacciones Bancarias")
                End If
                If rsAcc!MANLINSUB = "R" Then
                    List1.Items.Add("Conciliación Bancaria")
                Else
                    List2.Items.Add("Conciliación Bancaria")
                End If
                If rsAcc!MANCOLOR = "R" Then
                    List1.Items.Add("Mantenimiento de cuentas de correo y notificación")
                Else
                    List2.Items.Add("Mantenimiento de cuentas de correo y notificación")
                End If
                If rsAcc!MANCASPRO = "R" Then
                    List1.Items.Add("Mantenimiento de marcas en productos")
                Else
                    List2.Items.Add("Mantenimiento de marcas en productos")
                End If
                If rsAcc!MANPRODU = "R" Then
                    List1.Items.Add("Mantenimiento de Productos y Tipos")
                Else
                    List2.Items.Add("Mantenimiento de Productos y Tipos")
                End If
                If rsAcc!MANCOSTO = "R" Then
                    List1.Items.Add("Operaciones con cheque")
                Else
                    List2.Items.Add("Operaciones con cheque")
                End If
                If rsAcc!MANREGCON = "R" Then
                    List1.Items.Add("Configuración del sistema y controles iniciales")
                Else
                    List2.Items.Add("Configuración del sistema y controles iniciales")
                End If
                ' The MANTLAB column is paired with "Impresión de Transferencia", and
                ' btActualizar_Click writes nMANLAB into this same column, so loading and saving
                ' agree.
                If rsAcc!MANTLAB = "R" Then
                    List1.Items.Add("Impresión de Transferencia")
                Else
                    List2.Items.Add("Impresión de Transferencia")
                End If
                If rsAcc!ASISPANT = "R" Then
                    List1.Items.Add("Impresión de Cheques emitidos y disponible")
                Else
                    List2.Items.Add("Impresión de Cheques emitidos y disponible")
                End If
                If rsAcc!ASISIMPR = "R" Then
                    List1.Items.Add("Consultas por Impresora de Asistencia del Personal")
                Else
                    List2.Items.Add("Consultas por Impresora de Asistencia del Personal")
                End If
                ' The PENALEMP column is shown as "Impresión Listado productos más Vendido" and is
                ' saved from nPENALIZA.
                If rsAcc!PENALEMP = "R" Then
                    List1.Items.Add("Impresión Listado productos más Vendido")
                Else
                    List2.Items.Add("Impresión Listado productos más Vendido")
                End If
                ' For code 00003 both lists are disabled, so the user can't select a label and
                ' Command1 or Command2 only show the selection message. Every other code
                ' re-enables them, which undoes a disable left from an earlier lookup.
                If Text1.Text = "00003" Then
                    List1.Enabled = False
                    List2.Enabled = False
                Else
                    List1.Enabled = True
                    List2.Enabled = True
                End If

            End If
            ' Close and release run only when no exception occurs; an exception from the Open or
            ' any field read is caught and discarded, and the lists keep whatever was added before
            ' it.
            rsAcc.Close()
            rsAcc = Nothing
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the employee typed in Text1 and fills the form: the name, the job description, the
    ''' level in Combo1 and nNivAcceso, the stored password in Text4 and Text5, and the three Y/N
    ''' flags in Check1 to Check3. It then calls Bus_Emp_Acc to lay out the lists from ACCESO, and
    ''' every branch sets nValidBusc to True so later level changes apply templates.
    ''' </summary>
    Public Sub Bus_Emp_Niv()

        Dim rsEmp As Recordset
        Dim yRs1 As Recordset

        ' Left-pads the code to five characters, e.g. "7" becomes "00007" and "123" becomes
        ' "00123". Codes of five or more characters are unchanged, and an empty box stays empty
        ' and is queried as ''.
        If (Len(Text1.Text) = 1) Then
            Text1.Text = "0000" & Text1.Text
        ElseIf (Len(Text1.Text) = 2) Then
            Text1.Text = "000" & Text1.Text
        ElseIf (Len(Text1.Text) = 3) Then
            Text1.Text = "00" & Text1.Text
        ElseIf (Len(Text1.Text) = 4) Then
            Text1.Text = "0" & Text1.Text
        End If

        ' rsEmp takes the object held in Rs; it stays open until after the CARGOS and CLAVE
        ' lookups below and is closed only near the end of the method.
        rsEmp = Rs
        ' Only employees whose STATUS is 'A' are found; any other employee takes the "Empleado no
        ' Existe" branch.
        rsEmp.Open("Select *FROM EMPL Where Cod_EMP = '" & Replace(Text1.Text, "'", "''") & "' and STATUS = 'A'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If rsEmp.EOF = False Then
            ' The name in Text2 is later stored as TIPO in the AUDITORIA row written on save.
            Text2.Text = rsEmp!Nombre
            ' Text3 first receives the job code so that the CARGOS query can use it; it is
            ' overwritten with the description only when a match exists.
            Text3.Text = rsEmp!Cod_Car
            Rc.Open("Select *From CARGOS WHERE COD_CAR = '" & Replace(Text3.Text, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not Rc.EOF Then
                ' When CARGOS has no row for the code, Text3 keeps showing the raw job code
                ' instead of a description.
                Text3.Text = Rc.Fields("DES_CAR").Value
            End If
            ' Rc is closed before yRs1, assigned from Rc, is opened; if both refer to one ADO
            ' Recordset, it has to be closed before it can be opened again.
            Rc.Close()
            yRs1 = Rc
            ' The CLAVE table is keyed by the same five-character code as EMPL.Cod_EMP and
            ' ACCESO.Usuario.
            yRs1.Open("Select *FROM CLAVE Where Usuario = '" & Replace(Text1.Text, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If yRs1.EOF = False Then
                ' The stored level goes into nNivAcceso as text. Only 55, 65 and 99 change Combo1
                ' below; any other stored level leaves Combo1 showing its previous text while
                ' nNivAcceso holds the stored value.
                nNivAcceso = yRs1.Fields("Nivel").Value
                If nNivAcceso = 55 Then
                    Combo1.Text = "VENDEDOR"
                End If
                If nNivAcceso = 65 Then
                    Combo1.Text = "GERENTE"
                End If
                If nNivAcceso = 99 Then
                    Combo1.Text = "INFORMATICA"
                End If

                ' DESENCRIPTAR receives the stored CLAVE value, and its result is read from
                ' Desencri1 afterward. Both boxes get the same text, but the save step encrypts
                ' Text5 only.
                Call DESENCRIPTAR(yRs1.Fields("CLAVE").Value)
                Text4.Text = Desencri1
                Text5.Text = Desencri1
                ' Only an exact "Y" checks a box; "N" or any other value leaves it unchecked.
                If yRs1.Fields("INCLUIR").Value = "Y" Then
                    Check1.Checked = True
                Else
                    Check1.Checked = False
                End If
                If yRs1.Fields("MODIFICAR").Value = "Y" Then
                    Check2.Checked = True
                Else
                    Check2.Checked = False
                End If
                If yRs1.Fields("ELIMINAR").Value = "Y" Then
                    Check3.Checked = True
                Else
                    Check3.Checked = False
                End If
                ' Marks that a lookup has happened, so a later Combo1 change applies a template
                ' instead of reloading ACCESO.
                nValidBusc = True
            ElseIf yRs1.EOF = True Then
                ' With no CLAVE row, the level defaults to 55, and the password boxes, flags and
                ' Combo1 keep their current contents. Saving afterward takes the insert branch for
                ' CLAVE.
                nNivAcceso = 55
                nValidBusc = True
            End If
            yRs1.Close()
            yRs1 = Nothing
            ' Text1 is locked only after a successful lookup, which keeps the code fixed so the
            ' save targets the employee that was loaded; Limpiar unlocks it.
            Text1.Enabled = False
        Else
            MsgBox("Empleado no Existe", vbInformation)
            ' Level 50 has no template in Bus_Niv_Conc, and Text1 stays enabled so another code
            ' can be tried.
            nNivAcceso = 50
            nValidBusc = True
        End If
        rsEmp.Close()
        rsEmp = Nothing
        ' Runs on both branches. For an unknown code there is usually no ACCESO row, so the lists
        ' stay as they were.
        Call Bus_Emp_Acc()
        ' For codes 00001 and 00003 both password boxes are locked; the value already in Text5 is
        ' still encrypted and saved again by btActualizar_Click.
        If Text1.Text = "00001" Or Text1.Text = "00003" Then
            Text4.Enabled = False
            Text5.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Returns the controls to a blank state; it doesn't reset nValidBusc, nNivAcceso or the code
    ''' fields. Every label is placed in List1, so an employee with no ACCESO row who is saved
    ''' without any moves ends up with every label "R".
    ''' </summary>
    Public Sub Limpiar()
        Text1.Enabled = True
        Text4.Enabled = True
        Text5.Enabled = True
        ' Assigning Nothing to a TextBox's Text leaves it empty; the Text1 change also raises
        ' Text1_TextChanged, which does nothing.
        Text1.Text = Nothing
        Text2.Text = Nothing
        Text3.Text = Nothing
        Text4.Text = Nothing
        Text5.Text = Nothing
        Check1.Checked = False
        Check2.Checked = False
        Check3.Checked = False
        List1.Items.Clear()
        List2.Items.Clear()
        ' The combo is cleared before being refilled so repeated resets don't add its three levels
        ' again.
        Combo1.Items.Clear()
        RadioButton1.Checked = False

        ' Only these three levels are offered, matching the three templates in Bus_Niv_Conc and
        ' the three names Bus_Emp_Niv can show.
        Combo1.Items.Add("VENDEDOR")
        Combo1.Items.Add("GERENTE")
        Combo1.Items.Add("INFORMATICA")

        ' This order matches the order of the tests in Bus_Emp_Acc, so a reset and a loaded
        ' profile list the labels the same way.
        List1.Items.Add("Apertura de Cliente")
        List1.Items.Add("Depósitos de inventario")
        List1.Items.Add("Almacén de inventario")
        List1.Items.Add("Ventas de pedidos")
        List1.Items.Add("Ventas a créditos")
        List1.Items.Add("Presupuesto de Ventas")
        List1.Items.Add("Estado de cuentas por cobrar")
        List1.Items.Add("Devoluciones de Clientes")
        List1.Items.Add("Cierre del Dia")
        List1.Items.Add("Reintegro de Dinero")
        List1.Items.Add("Desincorporación de pedidos")
        List1.Items.Add("Salidas del Inventario/Ajustes Especiales")
        List1.Items.Add("Estado de cuentas por pagar")
        List1.Items.Add("Reimpresión de Factura. O/Trabajo")
        List1.Items.Add("Reimpresión Notas de Crédito")
        List1.Items.Add("Reimpresión Recibos de Abonos")
        List1.Items.Add("Compras a Proveedores | .txt IVA | resume IVA, ISLR")
        List1.Items.Add("Devoluciones a Proveedores")
        List1.Items.Add("Notas de Crédito a Proveedores")
        List1.Items.Add("Libro de Compras")
        List1.Items.Add("Actualización de Precios")
        List1.Items.Add("Fijación tasa cambiaria")
        List1.Items.Add("Cierre de Mes")
        List1.Items.Add("Ajustes del Inventario")
        List1.Items.Add("Seguridad perfil de usuario")
        List1.Items.Add("Ajustes de Reservados")
        List1.Items.Add("Conceptos de pagos a proveedor")
        List1.Items.Add("Conceptos de gastos varios")
        List1.Items.Add("Consultas por Pantalla de Ventas")
        List1.Items.Add("Consultas de Productos")
        List1.Items.Add("Impresión Listado de Artículos")
        List1.Items.Add("Impresión Movimientos del Inventario")
        List1.Items.Add("Impresión Artículos Reservados")
        List1.Items.Add("Impresión Exist. Actual Vs Ventas de Mes")
        List1.Items.Add("Impresión Etiquetas de Productos")
        List1.Items.Add("Impresión Libro de Inventario")
        List1.Items.Add("Pre-Cargas en Compras de Proveedores")
        List1.Items.Add("Impresión Productos sin Rotación en Ventas")
        List1.Items.Add("Impresión Movimientos/Vetnas x Tipo/Transacción")
        List1.Items.Add("Impresión Analisis de Ventas Mensual")
        List1.Items.Add("Impresión Comisión en Ventas")
        List1.Items.Add("Impresión Libro de Ventas")
        List1.Items.Add("Impresión  cuentas por cobrar a clientes")
        List1.Items.Add("Gasto varios")
        List1.Items.Add("Orden de pago a proveedor")
        List1.Items.Add("Mantenimiento de Cuentas Bancarias")
        List1.Items.Add("Formato de cheques")
        List1.Items.Add("Impresión Listado Ajustes del Inventario")
        List1.Items.Add("Impresión Mant. Entrada de Mercancia")
        List1.Items.Add("Impresión Cajas y Pagos")
        List1.Items.Add("Configuración de impresoras")
        List1.Items.Add("Ajustes adicional en cuadre de caja")
        List1.Items.Add("Mantenimiento de Tarjetas")
        List1.Items.Add("Mantenimiento de Bancos")
        List1.Items.Add("Mantenimiento de Proveedor")
        List1.Items.Add("Mantenimiento Ingreso de Empleados")
        List1.Items.Add("Mantenimiento Cargos de Empleados")
        List1.Items.Add("Transacciones Bancarias")
        List1.Items.Add("Conciliación Bancaria")
        List1.Items.Add("Mantenimiento de cuentas de correo y notificación")
        List1.Items.Add("Mantenimiento de marcas en productos")
        List1.Items.Add("Mantenimiento de Productos y Tipos")
        List1.Items.Add("Operaciones con cheque")
        List1.Items.Add("Configuración del sistema y controles iniciales")
        List1.Items.Add("Impresión de Transferencia")
        List1.Items.Add("Impresión de Cheques emitidos y disponible")
        List1.Items.Add("Consultas por Impresora de Asistencia del Personal")

        ' This label carries the code stored in ACCESO.PENALEMP.
        List1.Items.Add("Impresión Listado productos más Vendido")

    End Sub

    ''' <summary>
    ''' Escape closes the form without saving.
    ''' </summary>
    Private Sub frmPerfilesAcceso_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmPerfilesAcceso_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ConectADO runs before Limpiar, and before any handler on the form can run a query.
        Call ConectADO()
        Call Limpiar()
    End Sub
    ''' <summary>
    ''' SoloNumeros receives the key event before the Enter check; Chr(13) is the Enter key.
    ''' </summary>
    Private Sub Text1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text1.KeyPress
        Call func.SoloNumeros(e)
        If e.KeyChar = Chr(13) Then
            ' An empty code opens frmConsEmpl modally after FormAct is set to 80, and execution
            ' resumes here only after that dialog closes.
            If Text1.Text = Nothing Then
                FormAct = 80
                frmConsEmpl.ShowDialog()
            Else
                ' Any non-empty code, even one shorter than five characters, goes to the lookup,
                ' which pads it first.
                Call Bus_Emp_Niv()
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckedChanged fires on every change of Checked, including the reset in the next statement.
    ''' A user click therefore runs the lookup twice: once when the button is checked and once when
    ''' it is cleared. Setting it to False again is no change, so no third event follows.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Call Bus_Emp_Niv()
        RadioButton1.Checked = False
    End Sub
    ''' <summary>
    ''' Moves the selected label from List1 to List2, so it will be saved as "O". List1.Text is the
    ''' selected label's text. With nothing selected, SelectedIndex is -1 and RemoveAt throws, and
    ''' the catch shows the selection message.
    ''' </summary>
    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        Try
            List2.Items.Add(List1.Text)
            List1.Items.RemoveAt(List1.SelectedIndex)
        Catch ex As Exception
            MsgBox("Debe seleccionar un elemento de la lista", vbInformation)
        End Try

    End Sub

    ''' <summary>
    ''' Moves the selected label from List2 to List1, so it will be saved as "R"; a missing
    ''' selection ends in the same message as Command1.
    ''' </summary>
    Private Sub Command2_Click(sender As Object, e As EventArgs) Handles Command2.Click
        Try
            List1.Items.Add(List2.Text)
            List2.Items.RemoveAt(List2.SelectedIndex)
        Catch ex As Exception
            MsgBox("Debe seleccionar un elemento de la lista", vbInformation)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form; nothing from the lists or boxes is written.
    ''' </summary>
    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the profile in a fixed order: it converts the flags, sets a code for each listed label
    ''' (List1 first, then List2), inserts or updates CLAVE, inserts or updates ACCESO, confirms to
    ''' the user and then writes the AUDITORIA row. Text1 must hold the code that was looked up,
    ''' because every statement filters by it.
    ''' </summary>
    Private Sub btActualizar_Click(sender As Object, e As EventArgs) Handles btActualizar.Click
        ' A checked box means "Y" and an unchecked one "N"; these letters are what Bus_Emp_Niv
        ' tests for when it reloads.
        If Check1.Checked = True Then
            nIncluir = "Y"
        Else
            nIncluir = "N"
        End If
        If Check2.Checked = True Then
            nModific = "Y"
        Else
            nModific = "N"
        End If
        If Check3.Checked = True Then
            nElimina = "Y"
        Else
            nElimina = "N"
        End If
        ' The flags are copied to PrivINC, PrivMOD and PrivELI before any database statement runs.
        PrivINC = nIncluir
        PrivMOD = nModific
        PrivELI = nElimina
        ' Each label in List1 sets its field to "R". Matching is exact string equality, so case,
        ' accents and spacing must match the other methods character for character, including the
        ' double space in "Impresión  cuentas por cobrar a clientes".
        For Each x As String In List1.Items
            If x = "Apertura de Cliente" Then
                nREGCLIE = "R"
            End If
            If x = "Depósitos de inventario" Then
                nREGEXAM = "R"
            End If
            If x = "Almacén de inventario" Then
                nASIGSOB = "R"
            End If
            If x = "Ventas de pedidos" Then
                nVTAORD = "R"
            End If
            If x = "Ventas a créditos" Then
                nVTADIR = "R"
            End If
            If x = "Presupuesto de Ventas" Then
                nPRESU = "R"
            End If
            If x = "Estado de cuentas por cobrar" Then
                nCAJA = "R"
            End If
            If x = "Devoluciones de Clientes" Then
                nDEVCLIE = "R"
            End If
            If x = "Cierre del Dia" Then
                nCierdia = "R"
            End If
            If x = "Reintegro de Dinero" Then
                nREICLIE = "R"
            End If
            If x = "Desincorporación de pedidos" Then
                nDESINORD = "R"
            End If
            If x = "Salidas del Inventario/Ajustes Especiales" Then
                nSALIINV = "R"
            End If
            If x = "Estado de cuentas por pagar" Then
                nMONTAJE = "R"
            End If
            ' This label is tested here, but Limpiar, Bus_Niv_Conc and Bus_Emp_Acc never add it,
            ' so nREIMFAC keeps its previous value; the same holds for the other labels these
            ' methods never add.
            If x = "Reimpresión de Factura. V/Directas" Then
                nREIMFAC = "R"
            End If
            If x = "Reimpresión de Factura. O/Trabajo" Then
                nREIMORD = "R"
            End If
            If x = "Reimpresión Notas de Crédito" Then
                nREIMNCR = "R"
            End If
            If x = "Reimpresión Recibos de Abonos" Then
                nREIMABO = "R"
            End If
            If x = "Compras a Proveedores | .txt IVA | resume IVA, ISLR" Then
                nCOMPROV = "R"
            End If
            If x = "Devoluciones a Proveedores" Then
                nDEVPROV = "R"
            End If
            If x = "Notas de Crédito a Proveedores" Then
                nNCPROV = "R"
            End If
            If x = "Libro de Compras" Then
                nLIBRCOM = "R"
            End If
            If x = "Actualización de Precios" Then
                nACTPREC = "R"
            End If
            If x = "Envío de Sobres" Then
                nENVSOBR = "R"
            End If
            If x = "Fijación tasa cambiaria" Then
                nOTRAACT = "R"
            End If
            If x = "Cierre de Mes" Then
                nCierMES = "R"
            End If
            If x = "Ajustes del Inventario" Then
                nAJUSINV = "R"
            End If
            If x = "Seguridad perfil de usuario" Then
                nClave = "R"
            End If
            If x = "Ajustes de Reservados" Then
                nAJUSRES = "R"
            End If
            If x = "Conceptos de pagos a proveedor" Then
                nSINCRSIS = "R"
            End If
            If x = "Conceptos de gastos varios" Then
                nCONSORD = "R"
            End If
            If x = "Consultas por Pantalla de Ventas" Then
                nCONSVTA = "R"
            End If
            If x = "Consultas de Productos" Then
                nCONSPRO = "R"
            End If
            If x = "Impresión Listado de Artículos" Then
                nIMPART = "R"
            End If
            If x = "Impresión Valorizado de Existencia" Then
                nIMPVALO = "R"
            End If
            If x = "Impresión Movimientos del Inventario" Then
                nIMPMONINV = "R"
            End If
            If x = "Impresión Artículos Reservados" Then
                nIMPRESE = "R"
            End If
            If x = "Impresión Exist. Actual Vs Ventas de Mes" Then
                nIMPEACVSVE = "R"
            End If
            If x = "Impresión Resumen Movimiento Diario en Sucursal" Then
                nIMPRESDIA = "R"
            End If
            If x = "Impresión Etiquetas de Productos" Then
                nIMPETIQ = "R"
            End If
            If x = "Impresión Libro de Inventario" Then
                nIMPLIBINV = "R"
            End If
            If x = "Pre-Cargas en Compras de Proveedores" Then
                nIMPCOSRENT = "R"
            End If
            If x = "Impresión Detalles de Costo de Ventas" Then
                nIMPCOSVTA = "R"
            End If
            If x = "Impresión Productos sin Rotación en Ventas" Then
                nIMPROTAVTA = "R"
            End If
            If x = "Impresión Movimientos/Vetnas x Tipo/Transacción" Then
                nIMPVTATPOT = "R"
            End If
            If x = "Impresión Analisis de Ventas Mensual" Then
                nIMPANVTAME = "R"
            End If
            If x = "Impresión Resumen de Ventas Mensual" Then
                nIMPREVTAME = "R"
            End If
            If x = "Impresión Comisión en Ventas" Then
                nIMPCOMISVT = "R"
            End If
            If x = "Impresión Libro de Ventas" Then
                nIMPLIBRVTA = "R"
            End If
            If x = "Impresión Analisis/Ventas Cobradas/No Cobradas" Then
                nIMPANALVTA = "R"
            End If
            If x = "Impresión  cuentas por cobrar a clientes" Then
                nIMPSOBPEND = "R"
            End If
            If x = "Gasto varios" Then
                nIMPDESINC = "R"
            End If
            If x = "Orden de pago a proveedor" Then
                nIMPORDLAB = "R"
            End If
            If x = "Mantenimiento de Cuentas Bancarias" Then
                nIMPTRAREP = "R"
            End If
            If x = "Formato de cheques" Then
                nIMPPLANTRA = "R"
            End If
            If x = "Impresión Listado Ajustes del Inventario" Then
                nIMPAJUSINV = "R"
            End If
            If x = "Impresión Mant. Entrada de Mercancia" Then
                nIMPENTMER = "R"
            End If
            If x = "Impresión Cajas y Pagos" Then
                nIMPCAJPAG = "R"
            End If
            If x = "Configuración de impresoras" Then
                nIMPNCDEV = "R"
            End If
            If x = "Impresión Listados de Clientes" Then
                nIMPLISTCLI = "R"
            End If
            If x = "Ajustes adicional en cuadre de caja" Then
                nMANMONE = "R"
            End If
            If x = "Mantenimiento de Tarjetas" Then
                nMANTARJ = "R"
            End If
            If x = "Mantenimiento de Bancos" Then
                nMANTBAN = "R"
            End If
            If x = "Mantenimiento de Proveedor" Then
                nMANCLIE = "R"
            End If
            If x = "Mantenimiento Ingreso de Empleados" Then
                nMANINGEM = "R"
            End If
            If x = "Mantenimiento Cargos de Empleados" Then
                nMANCARG = "R"
            End If
            If x = "Transacciones Bancarias" Then
                nMANPROF = "R"
            End If
            If x = "Conciliación Bancaria" Then
                nMANLINSUB = "R"
            End If
            If x = "Mantenimiento de cuentas de correo y notificación" Then
                nMANCOLOR = "R"
            End If
            If x = "Mantenimiento de marcas en productos" Then
                nMANCASPRO = "R"
            End If
            If x = "Mantenimiento de Productos y Tipos" Then
                nMANPRODU = "R"
            End If
            If x = "Operaciones con cheque" Then
                nMANCOSTO = "R"
            End If
            If x = "Configuración del sistema y controles iniciales" Then
                nMANREGCON = "R"
            End If
            If x = "Impresión de Transferencia" Then
                nMANLAB = "R"
            End If
            If x = "Impresión de Cheques emitidos y disponible" Then
                nASISPANT = "R"
            End If
            If x = "Consultas por Impresora de Asistencia del Personal" Then
                nASISIMPR = "R"
            End If
            ' The upper-case labels "REVERSO FACTURA FISCAL" and "AUTORIZACION DESCUENTO EN
            ' VENTAS" are not added by any of the list-filling methods either, so nIMPFISCA and
            ' nAUTDESC keep their previous values.
            If x = "REVERSO FACTURA FISCAL" Then
                nIMPFISCA = "R"
            End If
            If x = "AUTORIZACION DESCUENTO EN VENTAS" Then
                nAUTDESC = "R"
            End If
            ' The most-sold listing label sets nPENALIZA, which is written to the PENALEMP column.
            If x = "Impresión Listado productos más Vendido" Then
                nPENALIZA = "R"
            End If
        Next
        ' The List2 pass runs second, so if a label ever appeared in both lists its field would
        ' end as "O". Any label in neither list leaves its field unchanged by both passes.
        For Each x1 As String In List2.Items
            If x1 = "Apertura de Cliente" Then
                nREGCLIE = "O"
            End If
            If x1 = "Depósitos de inventario" Then
                nREGEXAM = "O"
            End If
            If x1 = "Almacén de inventario" Then
                nASIGSOB = "O"
            End If
            If x1 = "Ventas de pedidos" Then
                nVTAORD = "O"
            End If
            If x1 = "Ventas a créditos" Then
                nVTADIR = "O"
            End If
            If x1 = "Presupuesto de Ventas" Then
                nPRESU = "O"
            End If
            If x1 = "Estado de cuentas por cobrar" Then
                nCAJA = "O"
            End If
            If x1 = "Devoluciones de Clientes" Then
                nDEVCLIE = "O"
            End If
            If x1 = "Cierre del Dia" Then
                nCierdia = "O"
            End If
            If x1 = "Reintegro de Dinero" Then
                nREICLIE = "O"
            End If
            If x1 = "Desincorporación de pedidos" Then
                nDESINORD = "O"
            End If
            If x1 = "Salidas del Inventario/Ajustes Especiales" Then
                nSALIINV = "O"
            End If
            If x1 = "Estado de cuentas por pagar" Then
                nMONTAJE = "O"
            End If
            If x1 = "Reimpresión de Factura. V/Directas" Then
                nREIMFAC = "O"
            End If
            If x1 = "Reimpresión de Factura. O/Trabajo" Then
                nREIMORD = "O"
            End If
            If x1 = "Reimpresión Notas de Crédito" Then
                nREIMNCR = "O"
            End If
            If x1 = "Reimpresión Recibos de Abonos" Then
                nREIMABO = "O"
            End If
            If x1 = "Compras a Proveedores | .txt IVA | resume IVA, ISLR" Then
                nCOMPROV = "O"
            End If
            If x1 = "Devoluciones a Proveedores" Then
                nDEVPROV = "O"
            End If
            If x1 = "Notas de Crédito a Proveedores" Then
                nNCPROV = "O"
            End If
            If x1 = "Libro de Compras" Then
                nLIBRCOM = "O"
            End If
            If x1 = "Actualización de Precios" Then
                nACTPREC = "O"
            End If
            If x1 = "Envío de Sobres" Then
                nENVSOBR = "O"
            End If
            If x1 = "Fijación tasa cambiaria" Then
                nOTRAACT = "O"
            End If
            If x1 = "Cierre de Mes" Then
                nCierMES = "O"
            End If
            If x1 = "Ajustes del Inventario" Then
                nAJUSINV = "O"
            End If
            If x1 = "Seguridad perfil de usuario" Then
                nClave = "O"
            End If
            If x1 = "Ajustes de Reservados" Then
                nAJUSRES = "O"
            End If
            If x1 = "Conceptos de pagos a proveedor" Then
                nSINCRSIS = "O"
            End If
            If x1 = "Conceptos de gastos varios" Then
                nCONSORD = "O"
            End If
            If x1 = "Consultas por Pantalla de Ventas" Then
                nCONSVTA = "O"
            End If
            If x1 = "Consultas de Productos" Then
                nCONSPRO = "O"
            End If
            If x1 = "Impresión Listado de Artículos" Then
                nIMPART = "O"
            End If
            If x1 = "Impresión Valorizado de Existencia" Then
                nIMPVALO = "O"
            End If
            If x1 = "Impresión Movimientos del Inventario" Then
                nIMPMONINV = "O"
            End If
            If x1 = "Impresión Artículos Reservados" Then
                nIMPRESE = "O"
            End If
            If x1 = "Impresión Exist. Actual Vs Ventas de Mes" Then
                nIMPEACVSVE = "O"
            End If
            If x1 = "Impresión Resumen Movimiento Diario en Sucursal" Then
                nIMPRESDIA = "O"
            End If
            If x1 = "Impresión Etiquetas de Productos" Then
                nIMPETIQ = "O"
            End If
            If x1 = "Impresión Libro de Inventario" Then
                nIMPLIBINV = "O"
            End If
            If x1 = "Pre-Cargas en Compras de Proveedores" Then
                nIMPCOSRENT = "O"
            End If
            If x1 = "Impresión Detalles de Costo de Ventas" Then
                nIMPCOSVTA = "O"
            End If
            If x1 = "Impresión Productos sin Rotación en Ventas" Then
                nIMPROTAVTA = "O"
            End If
            If x1 = "Impresión Movimientos/Vetnas x Tipo/Transacción" Then
                nIMPVTATPOT = "O"
            End If
            If x1 = "Impresión Analisis de Ventas Mensual" Then
                nIMPANVTAME = "O"
            End If
            If x1 = "Impresión Resumen de Ventas Mensual" Then
                nIMPREVTAME = "O"
            End If
            If x1 = "Impresión Comisión en Ventas" Then
                nIMPCOMISVT = "O"
            End If
            If x1 = "Impresión Libro de Ventas" Then
                nIMPLIBRVTA = "O"
            End If
            If x1 = "Impresión Analisis/Ventas Cobradas/No Cobradas" Then
                nIMPANALVTA = "O"
            End If
            If x1 = "Impresión  cuentas por cobrar a clientes" Then
                nIMPSOBPEND = "O"
            End If
            If x1 = "Gasto varios" Then
                nIMPDESINC = "O"
            End If
            If x1 = "Orden de pago a proveedor" Then
                nIMPORDLAB = "O"
            End If
            If x1 = "Mantenimiento de Cuentas Bancarias" Then
                nIMPTRAREP = "O"
            End If
            If x1 = "Formato de cheques" Then
                nIMPPLANTRA = "O"
            End If
            If x1 = "Impresión Listado Ajustes del Inventario" Then
                nIMPAJUSINV = "O"
            End If
            If x1 = "Impresión Mant. Entrada de Mercancia" Then
                nIMPENTMER = "O"
            End If
            If x1 = "Impresión Cajas y Pagos" Then
                nIMPCAJPAG = "O"
            End If
            If x1 = "Configuración de impresoras" Then
                nIMPNCDEV = "O"
            End If
            If x1 = "Impresión Listados de Clientes" Then
                nIMPLISTCLI = "O"
            End If
            If x1 = "Ajustes adicional en cuadre de caja" Then
                nMANMONE = "O"
            End If
            If x1 = "Mantenimiento de Tarjetas" Then
                nMANTARJ = "O"
            End If
            If x1 = "Mantenimiento de Bancos" Then
                nMANTBAN = "O"
            End If
            If x1 = "Mantenimiento de Proveedor" Then
                nMANCLIE = "O"
            End If
            If x1 = "Mantenimiento Ingreso de Empleados" Then
                nMANINGEM = "O"
            End If
            If x1 = "Mantenimiento Cargos de Empleados" Then
                nMANCARG = "O"
            End If
            If x1 = "Transacciones Bancarias" Then
                nMANPROF = "O"
            End If
            If x1 = "Conciliación Bancaria" Then
                nMANLINSUB = "O"
            End If
            If x1 = "Mantenimiento de cuentas de correo y notificación" Then
                nMANCOLOR = "O"
            End If
            If x1 = "Mantenimiento de marcas en productos" Then
                nMANCASPRO = "O"
            End If
            If x1 = "Mantenimiento de Productos y Tipos" Then
                nMANPRODU = "O"
            End If
            If x1 = "Operaciones con cheque" Then
                nMANCOSTO = "O"
            End If
            If x1 = "Configuración del sistema y controles iniciales" Then
                nMANREGCON = "O"
            End If
            If x1 = "Impresión de Transferencia" Then
                nMANLAB = "O"
            End If
            If x1 = "Impresión de Cheques emitidos y disponible" Then
                nASISPANT = "O"
            End If
            If x1 = "Consultas por Impresora de Asistencia del Personal" Then
                nASISIMPR = "O"
            End If
            If x1 = "REVERSO FACTURA FISCAL" Then
                nIMPFISCA = "O"
            End If
            If x1 = "AUTORIZACION DESCUENTO EN VENTAS" Then
                nAUTDESC = "O"
            End If
            If x1 = "Impresión Listado productos más Vendido" Then
                nPENALIZA = "O"
            End If
        Next
        Dim rsClave As Recordset
        Dim rs1 As Recordset


        ' The CLAVE lookup below decides whether the password row is inserted or updated.
        rsClave = Rs
        rsClave.Open("Select *From CLAVE Where Usuario = '" & Replace(Text1.Text, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If rsClave.EOF = True Then
            ' ENCRIPTAR receives the text in Text5, and its result is read from Encripta1; quotes
            ' in that result are doubled before it goes into the SQL.
            Call ENCRIPTAR(Text5.Text)
            ' A new CLAVE row stores the encrypted password, the level as quoted text (e.g. '55')
            ' and the three Y/N flags under the employee code.
            Cn.Execute("Insert Into CLAVE (CLAVE,NIVEL,USUARIO,INCLUIR,MODIFICAR,ELIMINAR) Values ('" & Replace(Encripta1, "'", "''") & "', '" & nNivAcceso & "', '" & Replace(Text1.Text, "'", "''") & "', '" & nIncluir & "', '" & nModific & "', '" & nElimina & "')")
            ' Both GoTo statements jump to the label that follows the If block directly, so either
            ' branch carries on as if it had fallen through.
            GoTo NextRecord
        ElseIf rsClave.EOF = False Then
            Call ENCRIPTAR(Text5.Text)
            ' The update rewrites every CLAVE column, the password included, so a password left
            ' unchanged in Text5 is encrypted and stored again.
            Cn.Execute("Update CLAVE set NIVEL = '" & nNivAcceso & "', INCLUIR = '" & nIncluir & "', MODIFICAR = '" & nModific & "', ELIMINAR = '" & nElimina & "', CLAVE = '" & Replace(Encripta1, "'", "''") & "' where Usuario = '" & Replace(Text1.Text, "'", "''") & "'")
            GoTo NextRecord
        End If
NextRecord:
        ' rsClave is closed before rs1, assigned from Rs, is opened for the ACCESO lookup.
        rsClave.Close()
        rsClave = Nothing
        rs1 = Rs
        ' Whether an ACCESO row exists decides only whether an empty row is inserted first; the
        ' same three updates follow on both paths.
        rs1.Open("Select *From ACCESO Where Usuario = '" & Replace(Text1.Text, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If rs1.EOF = True Then
            ' The new row gets only USUARIO, and the updates that follow fill in its codes, so new
            ' and existing employees end up with the same column values.
            Cn.Execute("Insert Into ACCESO (USUARIO) Values ('" & Replace(Text1.Text, "'", "''") & "')")
            ' The codes are split over three UPDATE statements, each filtered by the same Usuario:
            ' this one covers REGCLIE through CONSPRO, the next the IMP columns up to IMPLISTCLI,
            ' and the last the MAN and ASIS columns plus IMPFISCA, AUTDESC and PENALEMP. The codes
            ' are concatenated without escaping; the shown code only ever assigns them "R", "O" or
            ' nothing.
            Cn.Execute("Update ACCESO set REGCLIE = '" & nREGCLIE & "', REGEXAM = '" & nREGEXAM & "', ASIGSOB = '" & nASIGSOB & "', VTAORD = '" & nVTAORD & "', VTADIR = '" & nVTADIR & "', PRESU = '" & nPRESU & "', CAJA = '" & nCAJA & "', DEVCLIE = '" & nDEVCLIE & "', CIERDIA = '" & nCierdia & "', REICLIE = '" & nREICLIE & "', DESINORD = '" & nDESINORD & "', SALIINV = '" & nSALIINV & "', MONTAJE = '" & nMONTAJE & "', REIMFAC = '" & nREIMFAC & "', REIMORD = '" & nREIMORD & "', REIMNCR = '" & nREIMNCR & "', REIMABO = '" & nREIMABO & "', COMPROV = '" & nCOMPROV & "', DEVPROV = '" & nDEVPROV & "', NCPROV = '" & nNCPROV & "', LIBRCOM = '" & nLIBRCOM & "', ACTPREC = '" & nACTPREC & "', ENVSOBR = '" & nENVSOBR & "', OTRAACT = '" & nOTRAACT & "', CIERMES = '" & nCierMES & "', AJUSINV = '" & nAJUSINV & "', CLAVE = '" & nClave & "', AJUSRES = '" & nAJUSRES & "', SINCRSIS = '" & nSINCRSIS & "', CONSORD = '" & nCONSORD & "', CONSVTA = '" & nCONSVTA & "', CONSPRO = '" & nCONSPRO & "' Where Usuario = '" & Replace(Text1.Text, "'", "''") & "'")
            Cn.Execute("Update ACCESO set IMPART = '" & nIMPART & "', IMPVALO = '" & nIMPVALO & "', IMPMONINV = '" & nIMPMONINV & "', IMPRESE = '" & nIMPRESE & "', IMPEACVSVE = '" & nIMPEACVSVE & "', IMPRESDIA= '" & nIMPRESDIA & "', IMPETIQ = '" & nIMPETIQ & "', IMPLIBINV = '" & nIMPLIBINV & "', IMPCOSRENT = '" & nIMPCOSRENT & "', IMPCOSVTA = '" & nIMPCOSVTA & "', IMPROTAVTA = '" & nIMPROTAVTA & "', IMPVTATPOT = '" & nIMPVTATPOT & "', IMPANVTAME = '" & nIMPANVTAME & "', IMPREVTAME = '" & nIMPREVTAME & "', IMPCOMISVT = '" & nIMPCOMISVT & "', IMPLIBRVTA = '" & nIMPLIBRVTA & "', IMPANALVTA = '" & nIMPANALVTA & "', IMPSOBPEND = '" & nIMPSOBPEND & "', IMPDESINC = '" & nIMPDESINC & "', IMPORDLAB = '" & nIMPORDLAB & "', IMPTRAREP = '" & nIMPTRAREP & "', IMPPLANTRA = '" & nIMPPLANTRA & "', IMPAJUSINV = '" & nIMPAJUSINV & "', IMPENTMER = '" & nIMPENTMER & "', IMPCAJPAG = '" & nIMPCAJPAG & "', IMPNCDEV = '" & nIMPNCDEV & "', IMPLISTCLI = '" & nIMPLISTCLI & "' Where Usuario = '" & Replace(Text1.Text, "'", "''") & "'")
            ' This is where the field names and column names part: nMANLAB goes to MANTLAB and
            ' nPENALIZA to PENALEMP, the columns Bus_Emp_Acc reads back.
            Cn.Execute("Update ACCESO set MANMONE = '" & nMANMONE & "', MANTARJ = '" & nMANTARJ & "', MANTBAN = '" & nMANTBAN & "', MANCLIE = '" & nMANCLIE & "', MANINGEM = '" & nMANINGEM & "', MANCARG = '" & nMANCARG & "', MANPROF = '" & nMANPROF & "', MANLINSUB = '" & nMANLINSUB & "', MANCOLOR = '" & nMANCOLOR & "', MANCASPRO = '" & nMANCASPRO & "', MANPRODU = '" & nMANPRODU & "', MANCOSTO = '" & nMANCOSTO & "', MANREGCON = '" & nMANREGCON & "', MANTLAB = '" & nMANLAB & "', ASISPANT = '" & nASISPANT & "', ASISIMPR = '" & nASISIMPR & "', IMPFISCA = '" & nIMPFISCA & "', AUTDESC = '" & nAUTDESC & "', PENALEMP = '" & nPENALIZA & "' Where Usuario = '" & Replace(Text1.Text, "'", "''") & "'")
            GoTo NextRecord1
        ElseIf rs1.EOF = False Then
            Call ENCRIPTAR(Text5.Text)
            ' An existing row receives the same three statements as a new one, column for column.
            Cn.Execute("Update ACCESO set REGCLIE = '" & nREGCLIE & "', REGEXAM = '" & nREGEXAM & "', ASIGSOB = '" & nASIGSOB & "', VTAORD = '" & nVTAORD & "', VTADIR = '" & nVTADIR & "', PRESU = '" & nPRESU & "', CAJA = '" & nCAJA & "', DEVCLIE = '" & nDEVCLIE & "', CIERDIA = '" & nCierdia & "', REICLIE = '" & nREICLIE & "', DESINORD = '" & nDESINORD & "', SALIINV = '" & nSALIINV & "', MONTAJE = '" & nMONTAJE & "', REIMFAC = '" & nREIMFAC & "', REIMORD = '" & nREIMORD & "', REIMNCR = '" & nREIMNCR & "', REIMABO = '" & nREIMABO & "', COMPROV = '" & nCOMPROV & "', DEVPROV = '" & nDEVPROV & "', NCPROV = '" & nNCPROV & "', LIBRCOM = '" & nLIBRCOM & "', ACTPREC = '" & nACTPREC & "', ENVSOBR = '" & nENVSOBR & "', OTRAACT = '" & nOTRAACT & "', CIERMES = '" & nCierMES & "', AJUSINV = '" & nAJUSINV & "', CLAVE = '" & nClave & "', AJUSRES = '" & nAJUSRES & "', SINCRSIS = '" & nSINCRSIS & "', CONSORD = '" & nCONSORD & "', CONSVTA = '" & nCONSVTA & "', CONSPRO = '" & nCONSPRO & "' Where Usuario = '" & Replace(Text1.Text, "'", "''") & "'")
            Cn.Execute("Update ACCESO set IMPART = '" & nIMPART & "', IMPVALO = '" & nIMPVALO & "', IMPMONINV = '" & nIMPMONINV & "', IMPRESE = '" & nIMPRESE & "', IMPEACVSVE = '" & nIMPEACVSVE & "', IMPRESDIA= '" & nIMPRESDIA & "', IMPETIQ = '" & nIMPETIQ & "', IMPLIBINV = '" & nIMPLIBINV & "', IMPCOSRENT = '" & nIMPCOSRENT & "', IMPCOSVTA = '" & nIMPCOSVTA & "', IMPROTAVTA = '" & nIMPROTAVTA & "', IMPVTATPOT = '" & nIMPVTATPOT & "', IMPANVTAME = '" & nIMPANVTAME & "', IMPREVTAME = '" & nIMPREVTAME & "', IMPCOMISVT = '" & nIMPCOMISVT & "', IMPLIBRVTA = '" & nIMPLIBRVTA & "', IMPANALVTA = '" & nIMPANALVTA & "', IMPSOBPEND = '" & nIMPSOBPEND & "', IMPDESINC = '" & nIMPDESINC & "', IMPORDLAB = '" & nIMPORDLAB & "', IMPTRAREP = '" & nIMPTRAREP & "', IMPPLANTRA = '" & nIMPPLANTRA & "', IMPAJUSINV = '" & nIMPAJUSINV & "', IMPENTMER = '" & nIMPENTMER & "', IMPCAJPAG = '" & nIMPCAJPAG & "', IMPNCDEV = '" & nIMPNCDEV & "', IMPLISTCLI = '" & nIMPLISTCLI & "' Where Usuario = '" & Replace(Text1.Text, "'", "''") & "'")
            Cn.Execute("Update ACCESO set MANMONE = '" & nMANMONE & "', MANTARJ = '" & nMANTARJ & "', MANTBAN = '" & nMANTBAN & "', MANCLIE = '" & nMANCLIE & "', MANINGEM = '" & nMANINGEM & "', MANCARG = '" & nMANCARG & "', MANPROF = '" & nMANPROF & "', MANLINSUB = '" & nMANLINSUB & "', MANCOLOR = '" & nMANCOLOR & "', MANCASPRO = '" & nMANCASPRO & "', MANPRODU = '" & nMANPRODU & "', MANCOSTO = '" & nMANCOSTO & "', MANREGCON = '" & nMANREGCON & "', MANTLAB = '" & nMANLAB & "', ASISPANT = '" & nASISPANT & "', ASISIMPR = '" & nASISIMPR & "', IMPFISCA = '" & nIMPFISCA & "', AUTDESC = '" & nAUTDESC & "', PENALEMP = '" & nPENALIZA & "' Where Usuario = '" & Replace(Text1.Text, "'", "''") & "'")
            GoTo NextRecord1
        End If
NextRecord1:
        rs1.Close()
        rs1 = Nothing
        ' The confirmation is shown before the AUDITORIA insert runs.
        MsgBox("Perfil de Usuario Actualizado satisfactoriamente", vbInformation)
        ' Logs the save with PROCESO set to the form's caption, TIPO to the employee name and
        ' NRO_TRANSACCION to the code, leaving the sale and amount columns null. The date uses the
        ' machine's short date format, and the time is 24-hour, e.g. 14:05:09. USUARIO joins
        ' innCod_Usu and innNom_Usu with a hyphen and doubles any quotes.
        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REGISTRO ACTUALIZADO','" & Replace(Text2.Text, "'", "''") & "','" & Replace(Text1.Text, "'", "''") & "',null,null,null,null,null, '" & Today.ToShortDateString() & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu & "-" & innNom_Usu, "'", "''") & "')")

    End Sub

    ''' <summary>
    ''' Maps the chosen text to a level: CAJERO 50, VENDEDOR 55, GERENTE 65, AUDITORIA 75,
    ''' SUPERVISOR 85, INFORMATICA 99. Text matching none of these leaves nNivAcceso unchanged, and
    ''' the lists are then redrawn by one of the two methods below.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo1.SelectedIndexChanged
        If Combo1.Text = "CAJERO" Then
            nNivAcceso = 50
        ElseIf Combo1.Text = "VENDEDOR" Then
            nNivAcceso = 55
        ElseIf Combo1.Text = "GERENTE" Then
            nNivAcceso = 65
        ElseIf Combo1.Text = "AUDITORIA" Then
            nNivAcceso = 75
        ElseIf Combo1.Text = "SUPERVISOR" Then
            nNivAcceso = 85
        ElseIf Combo1.Text = "INFORMATICA" Then
            nNivAcceso = 99
        End If

        ' Before any lookup, the lists are reloaded from ACCESO for whatever code is in Text1.
        ' After a lookup, Bus_Niv_Conc replaces them with the template for the new level,
        ' discarding manual moves and the stored layout; nothing is saved until btActualizar is
        ' clicked.
        If nValidBusc = False Then
            Call Bus_Emp_Acc()
        ElseIf nValidBusc = True Then
            Call Bus_Niv_Conc()
        End If

    End Sub

    Private Sub Text1_TextChanged(sender As Object, e As EventArgs) Handles Text1.TextChanged

    End Sub
End Class
