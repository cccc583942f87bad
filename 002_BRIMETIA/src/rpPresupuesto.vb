' Builds and shows a printable budget report: on load it connects the ADO connection Cn and its
' own OleDb connection, then Mostrar fills the tables of dsPresupuesto and refreshes
' ReportViewer1. Mostrar first calls bdTemporal, which creates a Totaliza table through Cn, reads
' the branch's margins and paper settings into the form fields, and inserts one totals row taken
' from the form's text boxes. Mostrar then reads that row back through the OleDb connection along
' with the other tables. Closing the form drops Totaliza, and pressing Escape closes it.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Public Class rpPresupuesto
  Dim CnOleDB As OleDbConnection 'Conexion con el origen de datos
  ''' <summary>
  ''' Page layout read by bdTemporal and applied in Mostrar; if no CONFIGFISCAL row matches, the
  ''' margins stay 0 and the paper fields stay Nothing, so neither paper branch applies.
  ''' </summary>
  Dim xMargTop As Integer = 0
  Dim xMargBot As Integer = 0
  Dim xMargLef As Integer = 0
  Dim xMargRig As Integer = 0
  Dim xTpoPape As String = Nothing
  Dim xForPape As String = Nothing
  Dim xItemsFa As Integer

    Private Sub rpPresupuesto_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Errors are swallowed, so closing still succeeds when Totaliza was never created or
            ' is already gone.
            Cn.Execute("DROP TABLE Totaliza")
        Catch ex As Exception
        End Try
    End Sub

  Private Sub frmPresuForma_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyUp
    If e.KeyCode = Keys.Escape Then
      SalirReporte()
    End If
  End Sub

  Private Sub frmPresuForma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Cn must be ready before Mostrar, because both Mostrar and bdTemporal run ADO commands on it.
    Call ConexionesBD.ConectADO()
    Try
      CnOleDB = New OleDbConnection
      CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=" & "RALLELIA"

      ' Opened once here so every Fill in Mostrar reuses the same open connection; the Finally
      ' block closes it after all fills have finished.
      CnOleDB.Open()
      Call Mostrar() 'Llamada al mètodo, para cargar los datos según parametros
    Catch ex As Exception
      MessageBox.Show(Err.Description)
    Finally
      If CnOleDB.State = ConnectionState.Open Then
        CnOleDB.Close()
      End If
    End Try
  End Sub

  Sub Mostrar()
    ' Must run first: it creates and fills Totaliza and sets the margin and paper fields that are
    ' used further down.
    Call bdTemporal()
    Dim HayReg As Boolean = True
    Try
      Dim CmdPre As New ADODB.Command
      CmdPre.ActiveConnection = Cn
      CmdPre.CommandText = "SELECT *from SUPRE Where NRO_PRE = ?"
      CmdPre.Parameters.Append(CmdPre.CreateParameter("NRO_PRE", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, txtNroPresu.Text))
      ' Only checks that the budget exists; the recordset is closed straight away, and a missing
      ' budget skips every fill and closes the form.
      With Rs
        .Open(CmdPre)
        If .EOF Then
          HayReg = False
        End If
        .Close()
      End With

      If HayReg = True Then
        'Agregar los DataAdapter para llenar los DataSet con los datos de la Tabla
        Dim Sql90 As String = Nothing
        Sql90 = "SELECT *FROM SUPRE WHERE NRO_PRE = ?"
        Dim DtAdap90 As New OleDbDataAdapter(Sql90, CnOleDB)
        DtAdap90.SelectCommand.Parameters.AddWithValue("@NRO_PRE", txtNroPresu.Text)
        ' Each table is cleared before its Fill, so running Mostrar again replaces rows instead of
        ' appending duplicates.
        Me.dsPresupuesto.SUPRE.Clear()
        DtAdap90.Fill(Me.dsPresupuesto, "SUPRE")

        Dim Sql91 As String = Nothing
        Sql91 = "SELECT  *FROM SUPRE_1 WHERE NRO_PRE = ?"
        Dim DtAdap91 As New OleDbDataAdapter(Sql91, CnOleDB)
        DtAdap91.SelectCommand.Parameters.AddWithValue("@NRO_PRE", txtNroPresu.Text)
        Me.dsPresupuesto.SUPRE_1.Clear()
        DtAdap91.Fill(Me.dsPresupuesto, "SUPRE_1")

        Dim Sql92 As String = Nothing
        Sql92 = "SELECT *FROM EMPL WHERE COD_EMP = ?"
        Dim DtAdap92 As New OleDbDataAdapter(Sql92, CnOleDB)
        DtAdap92.SelectCommand.Parameters.AddWithValue("@COD_EMP", txtCodEmp.Text)
        Me.dsPresupuesto.EMPL.Clear()
        DtAdap92.Fill(Me.dsPresupuesto, "EMPL")

        Dim Sql93 As String = Nothing
        Sql93 = "SELECT *FROM SUMON WHERE CODIGO = ?"
        Dim DtAdap93 As New OleDbDataAdapter(Sql93, CnOleDB)
        DtAdap93.SelectCommand.Parameters.AddWithValue("@CODIGO", txtCodMoneda.Text)
        Me.dsPresupuesto.SUMON.Clear()
        DtAdap93.Fill(Me.dsPresupuesto, "SUMON")

        'Agregado para llenar data set IVA para mostrar los datos en el Reporte
        Dim SqlIVA As String = Nothing
        SqlIVA = "SELECT *FROM IVA WHERE TIPO = ?"
        Dim DtAdapIVA As New OleDbDataAdapter(SqlIVA, CnOleDB)
        DtAdapIVA.SelectCommand.Parameters.AddWithValue("@TIPO", txtTpo_Imp.Text)
        Me.dsPresupuesto.IVA.Clear()
        DtAdapIVA.Fill(Me.dsPresupuesto, "IVA")

        '-----------------MODIFICASION 27/05/2016 PARA APLICAR IMPUESTO PROD.
        Dim Sql94 As String = Nothing
        ' Finds the single totals row that bdTemporal inserted for this budget number.
        Sql94 = "SELECT *FROM Totaliza WHERE DOCUMENTO = ?"
        Dim DtAdap94 As New OleDbDataAdapter(Sql94, CnOleDB)
        DtAdap94.SelectCommand.Parameters.AddWithValue("@DOCUMENTO", txtNroPresu.Text)
        Me.dsPresupuesto.Totaliza.Clear()
        DtAdap94.Fill(Me.dsPresupuesto, "Totaliza")

        Dim SqlCONFIGFISCAL As String = Nothing 'CODIGO DE IMPRESION DEL NIT
        ' Unfiltered, so every branch's row is loaded, unlike the branch-specific read in
        ' bdTemporal.
        SqlCONFIGFISCAL = "SELECT *FROM CONFIGFISCAL"
        Dim DtAdapCONFIGFISCAL As New OleDbDataAdapter(SqlCONFIGFISCAL, CnOleDB)
        Me.dsPresupuesto.CONFIGFISCAL.Clear()
        DtAdapCONFIGFISCAL.Fill(Me.dsPresupuesto, "CONFIGFISCAL")
        Dim pglPres As New System.Drawing.Printing.PageSettings
        With pglPres
            'MARGENES
            .Margins.Top = xMargTop : .Margins.Bottom = xMargBot
            .Margins.Left = xMargLef : .Margins.Right = xMargRig
            'FORMATO ORIENTACION
            If xForPape = "V" Then
                .Landscape = False 'Vertical
            ElseIf xForPape = "H" Then
                .Landscape = True 'Horizontal
            End If
            'FORMATO TIPO PAPEL
            If xTpoPape = "Carta" Then
                ' PaperSize takes hundredths of an inch: 850 x 1100 is 8.5 x 11 in, and 850 x 1400
                ' below is 8.5 x 14 in; any other paper type keeps the default size.
                .PaperSize = New Drawing.Printing.PaperSize("Letter", 850, 1100) 'Carta
            ElseIf xTpoPape = "Oficio" Then
                .PaperSize = New System.Drawing.Printing.PaperSize("Job", 850, 1400) 'Legal
            End If
        End With

            Dim Sql95 As String = Nothing
            Sql95 = "SELECT *FROM SUVEHI WHERE PLACA = ?"
            Dim DtAdap95 As New OleDbDataAdapter(Sql95, CnOleDB)
            DtAdap95.SelectCommand.Parameters.AddWithValue("@PLACA", txtPlaca.Text)
            Me.dsPresupuesto.SUVEHI.Clear()
            DtAdap95.Fill(Me.dsPresupuesto, "SUVEHI")

            With Me.ReportViewer1
                ' Page settings are applied before RefreshReport so the rendered report uses these
                ' margins and this paper.
                .SetPageSettings(pglPres)
                .RefreshReport()
            End With
        Else
            If HayReg = False Then
                MsgBox("Presupuesto no existe, guarde antes de generar", MsgBoxStyle.Information)
                SalirReporte()
            End If
        End If
    Catch ex As Exception
      MessageBox.Show(Err.Description)
    End Try
  End Sub

  Sub bdTemporal()
    Try
      ' Fails when Totaliza already exists; the error is shown and processing continues, because
      ' the next block empties and reuses the existing table.
      Cn.Execute("CREATE TABLE Totaliza (DOCUMENTO float null,Taller nvarchar(1)  NULL,EXENTO float   NULL,GRAVABLE float   NULL,DESCUENTO float  NULL,IMPUESTO float  NULL,Total float NULL)")
    Catch ex As Exception
      MessageBox.Show(ex.Message)
    End Try
    Try


      ' Local variable that shadows the form field of the same name.
      Dim xItemsFa As Long = 0
      Dim CmdConf As New ADODB.Command
      CmdConf.ActiveConnection = Cn
      CmdConf.CommandText = "SELECT *FROM CONFIGFISCAL WHERE COD_SUC = ?"
      ' innCod_Suc picks the branch whose print settings are used.
      CmdConf.Parameters.Append(CmdConf.CreateParameter("COD_SUC", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, innCod_Suc))
      With Rs
        .Open(CmdConf)
        If .EOF = False Then
          ' Fields are only overwritten when a row exists, so otherwise they keep their earlier
          ' values.
          xMargTop = .Fields("MARGEN_SUPP").Value : xMargBot = .Fields("MARGEN_INFP").Value
          xMargLef = .Fields("MARGEN_IZQP").Value : xMargRig = .Fields("MARGEN_DERP").Value
          xTpoPape = .Fields("TIPO_PAPELP").Value : xForPape = .Fields("FORMA_PAPELP").Value
        End If
        .Close()
      End With
      ' Emptied first so the table holds only the row inserted below, which is the only row
      ' Mostrar will find for this budget.
      Cn.Execute("DELETE FROM Totaliza")
      'Insertamos Datos con Parametros 
      Dim CmdIns As New ADODB.Command
      With CmdIns
        .ActiveConnection = Cn
        .CommandText = "Insert Into Totaliza(Taller,DOCUMENTO,EXENTO,GRAVABLE,DESCUENTO,IMPUESTO,Total) Values (?,?,?,?,?,?,?)"
        .Parameters.Append(.CreateParameter("Taller", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, txttaller.Text))
        ' Each amount is parsed as a Double and turned back into text, so "0012" is stored as
        ' "12"; empty or non-numeric text throws, and the Catch reports it and nothing is
        ' inserted.
        .Parameters.Append(.CreateParameter("DOCUMENTO", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, CStr(System.Convert.ToDouble(txtNroPresu.Text))))
        .Parameters.Append(.CreateParameter("EXENTO", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, CStr(System.Convert.ToDouble(txtExen.Text))))
        .Parameters.Append(.CreateParameter("GRAVABLE", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, CStr(System.Convert.ToDouble(txtGrab.Text))))
        .Parameters.Append(.CreateParameter("DESCUENTO", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, CStr(System.Convert.ToDouble(txtDscto.Text))))
        .Parameters.Append(.CreateParameter("IMPUESTO", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, CStr(System.Convert.ToDouble(txtImpu.Text))))
        .Parameters.Append(.CreateParameter("Total", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, CStr(System.Convert.ToDouble(txtTotal.Text))))
        .Execute()
      End With

    Catch ex As Exception
      ' Rs is closed if the failure left it open, so the next Open on the same recordset does not
      ' fail.
      If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
      MessageBox.Show(ex.Message)
    End Try

    '-----------------------------FIN MODIFICACION----------
  End Sub

  Sub SalirReporte()
    Me.Close()
  End Sub

End Class
