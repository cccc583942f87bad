' Builds a stock-rotation listing: products of one chosen type, filtered on whether their stock is
' zero, are checked for any Siped or Vencom activity in a trimester or semester ending at a chosen
' date, and those with none are written to ROTAVEN for rpListadoRotVe to show. The combo boxes set
' the form's filter fields through their change handlers, Limpiar fills them on load, and the
' print button validates the inputs before calling ArchTemporal and then ActualizaReporte. Both
' working tables are created on demand, emptied for each run and dropped when the form closes.
Imports System.Data.SqlClient
Imports ADODB
Imports DevExpress.XtraEditors
Public Class frmListadoRotVe

    ''' <summary>
    ''' Ord_2 picks the stock filter (1 for nonzero stock, 2 for zero stock), Ord_3 holds the
    ''' Tipo_Pro code of the selected type, and Tiempo holds the look-back window in days; in the
    ''' shown code Ord_3 and Tiempo are set only by the ComboBox1 and ComboBox3 handlers.
    ''' </summary>
    Dim Ord_2, Ord_3, Tiempo As Integer
    Dim CodiArt As String
    Dim TipoArt As Integer
    Dim DescArt As String
    Dim CantArt As Integer

    Sub Limpiar()
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        ComboBox3.Items.Clear()
        DateTimePicker1.Value = Today
        ' Matches the "Diferente a Cero" default set on ComboBox2 below, so the nonzero-stock
        ' filter applies even if that box is never changed.
        Ord_2 = 1
        With Rs
            .Open("SELECT *from TIPOPRO order by Tipo_pro asc", Cn)
            Do While Not .EOF
                ComboBox1.Items.Add(.Fields!Descripcio.Value)
                ' Only the first TIPOPRO description, in Tipo_pro order, becomes the initial text.
                If ComboBox1.Text = vbNullString Then
                    ComboBox1.Text = .Fields!Descripcio.Value
                End If
                .MoveNext()
            Loop
            .Close()
        End With
        ComboBox2.Items.Add("Diferente a Cero   (<>)")
        ComboBox2.Items.Add("Igual a Cero   (=0)")
        ComboBox2.Items.Add("Diferente a Cero   (<>)")
        ComboBox2.Text = "Diferente a Cero   (<>)"

        ComboBox3.Items.Add("Trimestral")
        ComboBox3.Items.Add("Semestral")
        ComboBox3.Text = "Semestral"
    End Sub

    ''' <summary>
    ''' Creating a table that already exists throws, and that exception is swallowed, so an existing
    ''' table is reused; the two deletes then empty both tables for a fresh run.
    ''' </summary>
    Sub ArchTemporal()
        Try
            Cn.Execute("CREATE TABLE VENTAS (Cod_Suc NVARCHAR(5) ,Cod_Usu Nvarchar(5) ,Nro_Fac float ,Nro_Orden float ,Tipo varchar(2) ,Cod_Arti varchar(7) ,Tipo_Pro FLOAT ,Des_Arti VARCHAR(1000) ,Can_arti FLOAT )")
        Catch ex As Exception

        End Try
        Try
            Cn.Execute("CREATE TABLE ROTAVEN (Cod_Suc NVARCHAR(05) ,Fecha smalldatetime ,Proveedor Nvarchar(200) ,Cod_Usu Nvarchar(05) ,Rif_Suc VARCHAR(15) ,Nom_Suc VARCHAR(250) ,Tipo varchar(10) ,Tipo_Pro FLOAT ,Cod_Arti varchar(7) ,Des_Arti VARCHAR(1000) ,Can_arti float )")
        Catch ex As Exception

        End Try
        Cn.Execute("Delete From VENTAS")
        Cn.Execute("Delete From ROTAVEN")
    End Sub

    ''' <summary>
    ''' For each selected product, finds its latest Siped row for supplier and date, then looks for
    ''' any Siped or Vencom row inside the window; only a product with neither, and with no VENTAS
    ''' row, is inserted into ROTAVEN.
    ''' </summary>
    Sub ActualizaReporte()
        Dim Fecha As Date
        Dim Proveedor As String
        Dim FechaProg As Date
        Dim Existe As Boolean
        ' With Semestral, Tiempo is 180, so the window is the 180 days ending on the picker's
        ' date; Trimestral gives 90.
        FechaProg = DateTimePicker1.Value.AddDays(-Tiempo)
        With Rs
            ' If Ord_2 is neither 1 nor 2, no query is opened here.
            If Ord_2 = 1 Then .Open("Select *From Producto Where Can_Exis <> 0 and Tipo_pro = '" & Ord_3 & "' order by Cod_arti asc ", Cn)
            If Ord_2 = 2 Then .Open("Select *From Producto Where Can_Exis = 0 and Tipo_pro = '" & Ord_3 & "' order by Cod_arti asc ", Cn)
            Do While Not .EOF
                Me.CodiArt = .Fields!Cod_Arti.Value
                Me.TipoArt = CInt(.Fields!Tipo_Pro.Value)
                Me.DescArt = .Fields!Des_Arti.Value
                Me.CantArt = CInt(.Fields!Can_EXIS.Value)

                With Rc
                    .Open("Select *From Siped where cod_arti = '" & Replace(Me.CodiArt, "'", "''") & "' order by fecha desc", Cn)
                    If Not .EOF Then
                        Proveedor = .Fields!COD_PROV.Value & "-" & .Fields!NOM_PROV.Value
                        Fecha = .Fields!FECHA.Value
                    Else
                        Proveedor = Nothing
                        ' With no Siped row, the Date is set to its default value and the supplier
                        ' to Nothing, and these still reach the insert below.
                        Fecha = Nothing
                    End If
                    .Close()
                End With

                With Rc
                    ' Existe is reassigned for every product, so the previous product's result
                    ' never carries over.
                    .Open("Select *From Siped where fecha >= '" & FechaProg & "' and fecha <= '" & Me.DateTimePicker1.Value & "' and cod_arti = '" & Replace(CodiArt, "'", "''") & "' order by fecha desc", Cn)
                    If Not .EOF Then
                        Existe = True
                    Else
                        If .EOF Then
                            Existe = False
                        End If
                    End If
                    .Close()
                End With
                ' Vencom is checked through Fec_Fac only when Siped had no row in the window.
                If Not Existe Then
                    With Rc
                        .Open("Select *From Vencom Where cod_arti = '" & Replace(CodiArt, "'", "''") & "' and Fec_Fac >= '" & FechaProg & "' and Fec_Fac <= '" & Me.DateTimePicker1.Value & "'", Cn)
                        If Not .EOF Then
                            Existe = True
                        Else
                            If .EOF Then
                                Existe = False
                            End If
                        End If
                        .Close()
                    End With
                End If

                If Not Existe Then
                    With Rc

                        ' An article that already has a row in VENTAS is left out of ROTAVEN.
                        .Open("Select *FROM Ventas Where Cod_arti = '" & Replace(CodiArt, "'", "''") & "'", Cn)
                        If .EOF Then
                            ' The report type text from ComboBox3 is stored in Tipo, along with
                            ' the latest supplier and date found earlier.
                            Cn.Execute("Insert Into ROTAVEN (Cod_Usu,Cod_suc,Nom_Suc,Tipo,Tipo_Pro,Cod_Arti,Des_Arti,Can_Arti,Fecha,Proveedor) Values ('" & Globalvariables.innCod_Usu & "', '" & Globalvariables.innCod_Suc & "', '" & Replace(Globalvariables.innNom_Suc, "'", "''") & "', '" & ComboBox3.Text & "', '" & Me.TipoArt & "', '" & Replace(Me.CodiArt, "'", "''") & "', '" & Replace(Me.DescArt, "'", "''") & "', '" & Me.CantArt & "','" & Fecha & "', '" & Replace(Proveedor, "'", "''") & "')")
                        End If
                        .Close()
                    End With
                End If

                .MoveNext()
            Loop
            .Close()
        End With
    End Sub

    ''' <summary>
    ''' Drop failures are ignored, so closing works whether or not the tables were ever created.
    ''' </summary>
    Private Sub frmListadoRotVe_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Cn.Execute("Drop Table VENTAS")
        Catch ex As Exception

        End Try
        Try
            Cn.Execute("Drop Table ROTAVEN")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmListadoRotVe_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If (e.KeyCode = Keys.Escape) Then Me.Close()
    End Sub

    Private Sub frmListadoRotVe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ConexionesBD.ConectADO()

        Call Limpiar()
    End Sub

    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        ' Checks run in order, and only the first failing one shows a message and moves focus.
        If DateTimePicker1.Value > Today() Then
            MsgBox("Fecha debe ser Menor a la Actual", vbInformation)
            DateTimePicker1.Focus()
        ElseIf ComboBox1.Text = vbNullString Then
            MsgBox("Debes Seleccionar el Tipo de Producto", vbInformation)
            ComboBox1.Focus()
        ElseIf ComboBox2.Text = vbNullString Then
            MsgBox("Debes Filtrar la Existencia", vbInformation)
            ComboBox2.Focus()
        ElseIf ComboBox3.Text = vbNullString Then
            MsgBox("Debes Seleccionar el Tipo de Reporte", vbInformation)
            ComboBox3.Focus()
        Else

            ' The order matters: ActualizaReporte inserts into ROTAVEN, which ArchTemporal must
            ' first create and empty.
            Call ArchTemporal()
            Call ActualizaReporte()

            rpListadoRotVe.ShowDialog()
        End If

    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Looks up the Tipo_Pro code for the chosen description; if none matches, Ord_3 keeps its
    ''' previous value.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        With Rx
            .Open("Select *FROM TIPOPRO Where Descripcio = '" & Replace(ComboBox1.Text, "'", "''") & "'", Cn)
            If Not .EOF Then
                Ord_3 = CInt(.Fields!Tipo_Pro.Value)
            End If
            .Close()
        End With

    End Sub

    ''' <summary>
    ''' Any other text leaves Ord_2 unchanged.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text() = "Diferente a Cero   (<>)" Then
            Ord_2 = 1
        ElseIf ComboBox2.Text() = "Igual a Cero   (=0)" Then
            Ord_2 = 2
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.Text() = "Trimestral" Then
            Tiempo = 90
        ElseIf ComboBox3.Text() = "Semestral" Then
            Tiempo = 180
        End If
    End Sub


End Class
