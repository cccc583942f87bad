' Stand-in for FacturaElectronicaHKA (The Factory HKA's electronic-invoice library): Form1.ActPagos only imports
' FacturaElectronicaHKA.HKADemoFE and calls nothing in it.
Namespace FacturaElectronicaHKA.HKADemoFE
    Friend Module Importado
    End Module
End Namespace
