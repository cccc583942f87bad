''' <summary>
''' Exports retained-IVA records for a chosen company and date range as a tab-separated text file.
''' Loading the form opens the connection and fills the company list, and choosing a company sets
''' xCod_Tit and xRif_Empre. The accept button then runs the rest in order: ArchTemporal creates the
''' scratch table DECLARA, ActualizaReg fills it from CTAPAG and CTANC, and each DECLARA row becomes
''' one line of the file before the table is dropped. All queries share the connection Cn and the
''' recordsets Rs, Rc and Rx, and each recordset is closed before it is opened again.
''' </summary>
Public Class frmTxtDeclaraIVA
    ''' <summary>
    ''' Builds an ADO command on Cn whose positional ? markers are bound in argument order. Every
    ''' value is sent as Unicode text, so dates and numbers reach the database as CStr output in the
    ''' current culture. Math.Max keeps the declared size at least 1 when the text is empty.
    ''' </summary>
    Private Function CrearComando(ByVal Sql As String, ByVal ParamArray Valores() As Object) As ADODB.Command
        Dim Comando As New ADODB.Command
        Comando.ActiveConnection = Cn
        Comando.CommandText = Sql
        For Each Valor As Object In Valores
            Dim Texto As String = If(Valor Is Nothing, "", CStr(Valor))
            Comando.Parameters.Append(Comando.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(Texto.Length, 1), Texto))
        Next
        Return Comando
    End Function
    ''' <summary>
    ''' Creates DECLARA with every column as text, so amounts are stored as strings and reformatted
    ''' on export. Any error, including the one raised when the table already exists, is swallowed,
    ''' and an existing table is then reused as it is.
    ''' </summary>
    Public Sub ArchTemporal()
        Try
            Cn.Execute("CREATE TABLE DECLARA " & _
         "(NRO_PEDI NVARCHAR(07) ," & _
            "RIF_AGEN    varchar(12) ," & _
            "PERIODO     nvarchar(20) ," & _
            "FECHA       nvarchar(20) ," & _
            "TIPO_OPE    nvarchar(05) ," & _
            "TIPO_DOC    nvarchar(05) ," & _
            "RIF_PROV    nvarchar(15) ," & _
            "NRO_DOC     nvarchar(20) ," & _
            "NRO_CON     nvarchar(20) ," & _
            "MONTO       nvarchar(20) ," & _
            "BASE        nvarchar(20) ," & _
            "IVA         nvarchar(20) ," & _
            "NRO_DOC_AF  nvarchar(20) ," & _
            "NRO_COMPRO  nvarchar(20) ," & _
            "EXENTO      nvarchar(20) ," & _
            "ALICUOTA    nvarchar(20) ," & _
            "NRO_EXPEDI  nvarchar(20) )")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Refills DECLARA in two passes over the same company and inclusive retention-date range:
    ''' payables rows as document type 01, then credit notes as type 03. The locals are declared
    ''' once for the whole method, so ComproNumero, fechaRetencion and Porcentaje keep their
    ''' previous row's value whenever the current field is null.
    ''' </summary>
    Public Sub ActualizaReg()
        Dim CodigoProveedo As String
        Dim ComproNumero As String
        Dim fechaRetencion As String
        Dim CliMonto As String
        Dim CliBase As String
        Dim ClIva As String
        Dim CliIva As String
        Dim NumeroFact As String
        Dim NumeroContro As String
        Dim NumeroNota As String
        Dim Nro_compro As String
        Dim RifProve As String
        Dim TipoOpera As String
        Dim TipoTrans As String
        Dim Exento As String
        Dim Porcentaje As String
        Dim RetenIva As String
        Dim IdCtapag As String
        ' Empties the table first, because a DECLARA left over from an earlier run is reused by
        ' ArchTemporal rather than recreated.
        Cn.Execute("Delete From Declara")
        Dim Desde, Hasta As Date
        Desde = DateTimePicker1.Value
        Hasta = DateTimePicker2.Value

        With Rs
            ' Only payables whose status is not 'B' are read, ordered by retention number.
            .Open(CrearComando("Select *From CTAPAG Where FECHA_RETEN >= ? and FECHA_RETEN <= ? and COD_EMP = ?  and status <> 'B' ORDER BY NRO_RETENCION ASC", Desde, Hasta, xCod_Tit))
            While .EOF = False
                ' AndAlso makes sure DBNull is never compared with 0, and rows whose retention
                ' number is zero or negative are skipped entirely.
                If IsDBNull(!NRO_RETENCION.Value) = False AndAlso !NRO_RETENCION.Value > 0 Then
                    IdCtapag = !ID.Value

                    CodigoProveedo = !Cod_Pro.Value
                    If IsDBNull(!NRO_RETENCION.Value) = False Then
                        ' The period is the first six characters of the retention number; for
                        ' example, 123456789 gives "123456".
                        ComproNumero = Mid(!NRO_RETENCION.Value, 1, 6)
                    End If
                    If IsDBNull(!fec_fact.Value) = False Then
                        fechaRetencion = Format(!fec_fact.Value, "yyyy-MM-dd")
                    End If
                    TipoOpera = "C"
                    TipoTrans = "01" ''Cta por pagar
                    ' A supplier missing or without NRO_RIF goes out with an empty RIF.
                    RifProve = Nothing
                    ' Rc is reused here for the supplier lookup and is closed before being
                    ' reopened for the duplicate check below.
                    With Rc
                        .Open(CrearComando("Select *FROM PROVEEDO Where cod_Prov = ?", CodigoProveedo))
                        If .EOF = False Then
                            If IsDBNull(!NRO_RIF.Value) = False Then
                                RifProve = !NRO_RIF.Value
                            End If
                            If IsDBNull(!Porc_Ret.Value) = False Then
                                Porcentaje = !Porc_Ret.Value
                            End If
                        End If
                        .Close()
                    End With
                    If IsDBNull(!Factura.Value) = False Then
                        NumeroFact = !Factura.Value
                    Else
                        NumeroFact = Nothing
                    End If

                    If IsDBNull(!Control.Value) = False Then
                        NumeroContro = !Control.Value
                    Else
                        NumeroContro = Nothing
                    End If
                    If IsDBNull(!NRO_RETENCION.Value) = False Then
                        NumeroNota = !NRO_RETENCION.Value
                    End If
                    ''TIPOS DE COMPROBANTE 01 FACTURA EXP 02 FACT ANUL 03 NOTA CREDITO

                    Nro_compro = 0
                    ' RetenIva is 0 for every row and ends up in NRO_EXPEDI; Nro_compro is 0 for
                    ' payables and goes to NRO_DOC_AF.
                    RetenIva = 0
                    ' Amounts are rounded to two decimals and held as strings, then turned back
                    ' into numbers with Val when they are inserted.
                    CliIva = Math.Round(.Fields("IVA_RETENIDO").Value, 2)
                    ClIva = Math.Round(.Fields("iva").Value, 2)
                    CliMonto = Math.Round(.Fields("monto").Value, 2)

                    Exento = Math.Round(.Fields("EXENTO").Value, 2)
                    CliBase = Math.Round(.Fields("Neto").Value, 2)
                    With Rc
                        ' A row counts as already present when both its retention number
                        ' (NRO_COMPRO) and source ID (NRO_PEDI) match, so the same record is
                        ' inserted only once.
                        .Open(CrearComando("Select *FROM DECLARA WHERE  NRO_COMPRO = ? and NRO_PEDI = ?", NumeroNota, IdCtapag))
                        If .EOF = True Then
                            ' Column mapping: MONTO receives Neto, BASE receives monto, IVA
                            ' receives IVA_RETENIDO, and ALICUOTA receives the iva field. The
                            ' numbers go through CrearComando as text.
                            CrearComando("INSERT INTO DECLARA (NRO_PEDI,RIF_AGEN, Periodo, Fecha, TIPO_OPE, TIPO_DOC, RIF_PROV, Nro_Doc, NRO_CON, monto, BASE, IVA, NRO_DOC_AF, NRO_COMPRO, EXENTO, ALICUOTA, NRO_EXPEDI) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", IdCtapag, xRif_Empre, ComproNumero, fechaRetencion, TipoOpera, TipoTrans, RifProve, NumeroFact, NumeroContro, Val(CliBase), Val(CliMonto), Val(CliIva), Nro_compro, NumeroNota, Val(Exento), Val(ClIva), Val(RetenIva)).Execute()
                        End If
                        .Close()
                    End With
                End If

                .MoveNext()
            End While
            .Close()
        End With
        With Rs
            ' Credit notes are read without the status filter that the payables query applies.
            .Open(CrearComando("Select *From CTANC Where FECHA_RETEN >= ? and FECHA_RETEN <= ? and COD_EMP = ?  ORDER BY NRO_RETENCION ASC", Desde, Hasta, xCod_Tit))
            While .EOF = False
                If IsDBNull(!NRO_RETENCION.Value) = False AndAlso !NRO_RETENCION.Value > 0 Then
                    IdCtapag = !ID.Value

                    CodigoProveedo = !Cod_Pro.Value
                    If IsDBNull(!NRO_RETENCION.Value) = False Then
                        ComproNumero = Mid(!NRO_RETENCION.Value, 1, 6)
                    End If
                    If IsDBNull(!fec_fact.Value) = False Then
                        fechaRetencion = Format(!fec_fact.Value, "yyyy-MM-dd")
                    End If
                    TipoOpera = "C"
                    TipoTrans = "03" ''Nota de Credito
                    ' A supplier missing or without NRO_RIF goes out with an empty RIF.
                    RifProve = Nothing
                    With Rc
                        .Open(CrearComando("Select *FROM PROVEEDO Where cod_Prov = ?", CodigoProveedo))
                        If .EOF = False Then
                            If IsDBNull(!NRO_RIF.Value) = False Then
                                RifProve = !NRO_RIF.Value
                            End If
                            If IsDBNull(!Porc_Ret.Value) = False Then
                                Porcentaje = !Porc_Ret.Value
                            End If
                        End If
                        .Close()
                    End With
                    ' For credit notes, the note number goes to NRO_DOC and the related invoice
                    ' (Factura) goes to NRO_DOC_AF.
                    If IsDBNull(!Nota.Value) = False Then
                        NumeroFact = !Nota.Value
                    Else
                        NumeroFact = Nothing
                    End If
                    If IsDBNull(!Control.Value) = False Then
                        NumeroContro = !Control.Value
                    Else
                        NumeroContro = Nothing
                    End If
                    ' Unlike the first pass, a null retention number here resets NumeroNota and
                    ' Nro_compro to Nothing, which CrearComando then sends as empty text.
                    If IsDBNull(!NRO_RETENCION.Value) = False Then
                        NumeroNota = !NRO_RETENCION.Value
                    Else
                        NumeroNota = Nothing
                    End If
                    If IsDBNull(!Factura.Value) = False Then
                        Nro_compro = !Factura.Value
                    Else
                        Nro_compro = Nothing
                    End If

                    RetenIva = 0
                    CliIva = Math.Round(.Fields("IVA_RETENIDO").Value, 2)
                    ClIva = Math.Round(.Fields("iva").Value, 2)
                    CliMonto = Math.Round(.Fields("monto").Value, 2)

                    Exento = Math.Round(.Fields("EXENTO").Value, 2)
                    CliBase = Math.Round(.Fields("Neto").Value, 2)
                    With Rc
                        .Open(CrearComando("Select *FROM DECLARA WHERE  NRO_COMPRO = ? and NRO_PEDI = ?", NumeroNota, IdCtapag))
                        If .EOF = True Then
                            CrearComando("INSERT INTO DECLARA (NRO_PEDI,RIF_AGEN, Periodo, Fecha, TIPO_OPE, TIPO_DOC, RIF_PROV, Nro_Doc, NRO_CON, monto, BASE, IVA, NRO_DOC_AF, NRO_COMPRO, EXENTO, ALICUOTA, NRO_EXPEDI) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", IdCtapag, xRif_Empre, ComproNumero, fechaRetencion, TipoOpera, TipoTrans, RifProve, NumeroFact, NumeroContro, Val(CliBase), Val(CliMonto), Val(CliIva), Nro_compro, NumeroNota, Val(Exento), Val(ClIva), Val(RetenIva)).Execute()
                        End If
                        .Close()
                    End With
                End If

                .MoveNext()
            End While
            .Close()
        End With
    End Sub
    ''' <summary>
    ''' Resets both pickers to today at midnight and shows the output folder. It also loads every
    ''' company name into Combo5 and selects the current company by its code.
    ''' </summary>
    Public Sub Limpiar()
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        lblRuta.Text = "Ruta de txt: " & System.IO.Path.GetFullPath(Application.StartupPath & "\")
        Try
            ' Comparing a String with Nothing is true for both Nothing and an empty string, so
            ' either one falls back to code "00001".
            If xCod_Tit = Nothing Then
                xCod_Tit = "00001"
            End If
            With Rs
                .Open("Select *FROM GEMPRESA order by Cod_EMP asc", Cn)
                While .EOF = False
                    ' The combo is not cleared first, so each call appends the full list of names
                    ' again.
                    Combo5.Items.Add(!Nom_Emp.Value)
                    .MoveNext()
                End While
                .Close()
            End With
            With Rs
                .Open(CrearComando("SELECT *FROM GEMPRESA WHERE COD_EMP = ?", xCod_Tit))
                If .EOF = False Then
                    ' When the name matches a list item, setting Text selects it and runs
                    ' Combo5_SelectedIndexChanged, which is where xRif_Empre first gets a value.
                    Combo5.Text = !NOM_EMP.Value
                End If
                .Close()
            End With

        Catch ex As Exception
            ' Err.Description holds the message of the exception caught here.
            MessageBox.Show(Err.Description)
        End Try


    End Sub
    Private Sub frmTxtDeclaraIVA_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Company RIF written as RIF_AGEN on every exported row. It is assigned only by
    ''' Combo5_SelectedIndexChanged, so it stays Nothing until a company is matched there.
    ''' </summary>
    Dim xRif_Empre As String
    Private Sub frmTxtDeclaraIVA_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' ConectADO must run before Limpiar, because Limpiar queries through Cn.
        ConectADO()
        Limpiar()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click
        Dim miFichero As System.IO.StreamWriter
        Dim NombreArchivo As String
        Dim ArchivoEscribir As String

        Dim xAno, xCampo2, xCampo3, xCampo4, xCampo5, CampoA, CampoB As String
        ArchTemporal()
        ''GENERAR EL ARCHIVO TEXTO'''
        ActualizaReg()
        ' The name is taken from character positions of each picker value's text, which assumes a
        ' dd/MM/yyyy date form. Characters 1-2 give the day, 4-5 the month and 7-10 the year,
        ' producing "del<day1>al<day2>_Per<MM><yyyy>.txt".
        NombreArchivo = "del" & Mid(DateTimePicker1.Value, 1, 2) & "al" & Mid(DateTimePicker2.Value, 1, 2) & "_Per" & Mid(DateTimePicker1.Value, 4, 2) & Mid(DateTimePicker1.Value, 7, 4) & ".txt"
        ArchivoEscribir = System.IO.Path.GetFullPath(Application.StartupPath & "\" & NombreArchivo)
        ' StreamWriter overwrites any existing file that has the same name.
        miFichero = New System.IO.StreamWriter(ArchivoEscribir)
        With Rs
            .Open("Select *FROM DECLARA order by Nro_compro asc", Cn)
            ' An empty DECLARA still produces one line: the branch RIF innRif_Suc, the year and
            ' month as yyyyMM, and fourteen zero fields.
            If .EOF = True Then
                xAno = Mid(DateTimePicker1.Value, 7, 4)
                xCampo2 = xAno & "-" & Mid(DateTimePicker1.Value, 4, 2) & "-01"
                xAno = xAno & Mid(DateTimePicker1.Value, 4, 2)
                miFichero.WriteLine(innRif_Suc & Chr(9) & xAno & Chr(9) & 0 & Chr(9) & 0 & Chr(9) & 0 & Chr(9) & 0 & Chr(9) & 0 & Chr(9) & 0 & Chr(9) & 0 & Chr(9) & 0 & Chr(9) & 0 & Chr(9) & 0 & Chr(9) & 0 & Chr(9) & 0 & Chr(9) & 0 & Chr(9) & "0")
            End If
            Do While .EOF = False
                If Convert.ToDouble(!monto.Value) > 0 Then
                    CampoB = Format(Convert.ToDouble(!monto.Value), "##############0.00")
                Else
                    CampoB = 0
                End If
                If Convert.ToDouble(!Base.Value) > 0 Then
                    CampoA = Format(Convert.ToDouble(!Base.Value), "##############0.00")
                Else
                    CampoA = 0
                End If
                If Convert.ToDouble(!iva.Value) > 0 Then
                    xCampo5 = Format(Convert.ToDouble(!iva.Value), "##############0.00")
                Else
                    xCampo5 = 0
                End If
                If Convert.ToDouble(!EXENTO.Value) > 0 Then
                    xCampo4 = Format(Convert.ToDouble(!EXENTO.Value), "##############0.00")
                Else
                    xCampo4 = 0
                End If
                If Convert.ToDouble(!alicuota.Value) > 0 Then
                    xCampo3 = Format(Convert.ToDouble(!alicuota.Value), "##############0.00")
                Else
                    xCampo3 = 0
                End If

                ' Writes sixteen tab-separated fields in DECLARA column order, with MONTO, BASE,
                ' IVA, EXENTO and ALICUOTA replaced by the values formatted above.
                miFichero.WriteLine(!Rif_Agen.Value & Chr(9) & !Periodo.Value & Chr(9) & !Fecha.Value & Chr(9) & !Tipo_Ope.Value & Chr(9) & !Tipo_Doc.Value & Chr(9) & !Rif_Prov.Value & Chr(9) & !NRO_DOC.Value & Chr(9) & !Nro_CON.Value & Chr(9) & CampoB & Chr(9) & CampoA & Chr(9) & xCampo5 & Chr(9) & !Nro_Doc_Af.Value & Chr(9) & !Nro_Compro.Value & Chr(9) & xCampo4 & Chr(9) & xCampo3 & Chr(9) & !Nro_Expedi.Value)
                .MoveNext()
            Loop
            .Close()
        End With
        ' The file is closed only after this message is dismissed.
        MsgBox("Actualizacion Finalizada", MsgBoxStyle.Information)
        miFichero.Close()
        ' Dropping the table means the next export recreates it through ArchTemporal. If an
        ' exception occurs before this line, the table is left in place, and ActualizaReg's delete
        ' then clears it on the next run.
        Cn.Execute("Drop Table DECLARA")
    End Sub

    ''' <summary>
    ''' Looks up the selected company by its display name and stores its code and RIF for the
    ''' export. When several companies share a name, the first row returned is used.
    ''' </summary>
    Private Sub Combo5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo5.SelectedIndexChanged
        Try

            With Rx
                .Open(CrearComando("Select *FROM GEMPRESA Where Nom_Emp = ?", Combo5.Text))
                If .EOF = False Then
                    xCod_Tit = !Cod_Emp.Value
                    xRif_Empre = !RIF_EMP.Value
                End If
                .Close()
            End With

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
