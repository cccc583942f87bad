Module ConexionesBD
    Public Cn As New ADODB.Connection
    Public Sec As New ADODB.Connection
    Public Rs As New ADODB.Recordset
    Public Rc As New ADODB.Recordset
    Public Rx As New ADODB.Recordset
    Public Rt As New ADODB.Recordset
    Public Rd As New ADODB.Recordset

    ''' <summary>
    ''' Rebuilds every shared connection and recordset, then opens Cn on RALLELIA and Sec on master.
    ''' Returns True only when both open. If Sec fails, Cn stays open and False is returned.
    ''' </summary>
    Public Function ConectADO()
        'en modulo ConexionesBD -------------------------------
        'agregamos referencia Microsoft ActiveX Data objects 2.6 Library
        Try

            ' The previous Sec is closed first so a reconnect does not leave it open.
            If Sec.State = ADODB.ObjectStateEnum.adStateOpen Then
                Sec.Close()
            End If
            Cn = New ADODB.Connection
            Sec = New ADODB.Connection
            Rs = New ADODB.Recordset
            Rc = New ADODB.Recordset
            Rx = New ADODB.Recordset
            Rt = New ADODB.Recordset
            Rd = New ADODB.Recordset

            Cn.ConnectionString = "driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            ' ADO counts CommandTimeout in seconds.
            Cn.CommandTimeout = 200
            Cn.Open()

            Sec.ConnectionString = "driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=master"
            Sec.CommandTimeout = 200
            Sec.Open()

            Return True
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            Return False
        End Try
    End Function


    Public Function DesconectADO()
        'en modulo ConexionesBD -------------------------------
        Try
            ' Sec is closed as well. False means Cn was not open.
            If Sec.State = ADODB.ObjectStateEnum.adStateOpen Then
                Sec.Close()
            End If
            If Cn.State = ADODB.ObjectStateEnum.adStateOpen Then
                Cn.Close()
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Closes each recordset only if it is open, so repeated calls do nothing more. Any error
    ''' returns False without a message.
    ''' </summary>
    Public Function StaRecorset()
        'en modulo ConexionesBD -------------------------------
        Try

            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then
                Rs.Close()
            End If
            If Rc.State = ADODB.ObjectStateEnum.adStateOpen Then
                Rc.Close()
            End If
            If Rx.State = ADODB.ObjectStateEnum.adStateOpen Then
                Rx.Close()
            End If

            If Rt.State = ADODB.ObjectStateEnum.adStateOpen Then
                Rt.Close()
            End If

            If Rd.State = ADODB.ObjectStateEnum.adStateOpen Then
                Rd.Close()
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
