' Stand-in for WMI (Windows Management Instrumentation, reached as GetObject("winmgmts:...")). Mono has no COM,
' so 001 compiles this file as its own source: this module's GetObject is found by Form2's call before
' Interaction.GetObject. It answers the "winmgmts:" moniker with a service that runs Form2.Licencia's query
' (Win32_NetworkAdapterConfiguration, optionally where IPEnabled=TRUE) on this machine's network interfaces,
' and hands every other moniker on to Interaction.GetObject.
Imports System.Net.NetworkInformation
Imports System.Text.RegularExpressions

Public Module Wmi
    Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
        If PathName IsNot Nothing AndAlso PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then Return New ServicioWmi
        Return Interaction.GetObject(PathName, [Class])
    End Function
End Module

Public Class ServicioWmi
    Public Function ExecQuery(ByVal strQuery As String) As List(Of AdaptadorWmi)
        If Not Regex.IsMatch(strQuery, "^\s*select\s+\*\s+from\s+Win32_NetworkAdapterConfiguration\b", RegexOptions.IgnoreCase) Then
            Throw New NotSupportedException("Consulta WMI no disponible: " & strQuery)
        End If
        Dim Adaptadores As New List(Of AdaptadorWmi)
        For Each Interfaz In NetworkInterface.GetAllNetworkInterfaces()
            If Interfaz.NetworkInterfaceType = NetworkInterfaceType.Loopback Then Continue For
            Dim Mac = Interfaz.GetPhysicalAddress().GetAddressBytes()
            Adaptadores.Add(New AdaptadorWmi With {
                .MACAddress = If(Mac.Length = 0, Nothing, String.Join(":", Mac.Select(Function(b) b.ToString("X2")))),
                .IPEnabled = Interfaz.OperationalStatus = OperationalStatus.Up AndAlso Interfaz.GetIPProperties().UnicastAddresses.Count > 0})
        Next
        If Regex.IsMatch(strQuery, "\bwhere\s+IPEnabled\s*=\s*TRUE\s*$", RegexOptions.IgnoreCase) Then Adaptadores.RemoveAll(Function(a) Not a.IPEnabled)
        Return Adaptadores
    End Function
End Class

Public Class AdaptadorWmi
    Public Property MACAddress As String
    Public Property IPEnabled As Boolean
End Class
