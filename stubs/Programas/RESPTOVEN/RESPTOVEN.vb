' Stand-in for RESPTOVEN.exe, the backup program of the same suite that 002 starts from Utilitario → Respaldos.
' It is not in the repository and is not rebuilt: this notes its start in RESPTOVEN.log beside it, opens a
' window that says what it is, and closes after a few seconds.
Imports System.IO

Module RESPTOVEN
    Sub Main()
        File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RESPTOVEN.log"), Now.ToString("yyyy-MM-dd HH:mm:ss") & " iniciado" & vbLf)
        Dim Ventana As New Form With {.Text = "RESPTOVEN", .Size = New Size(460, 140), .StartPosition = FormStartPosition.CenterScreen}
        Ventana.Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
            .Text = "Sustituto de RESPTOVEN.exe, el programa de respaldos de BRIMETIA (no incluido)." & vbCrLf & "Esta ventana se cierra sola."})
        Dim Reloj As New Timer With {.Interval = 3000, .Enabled = True}
        AddHandler Reloj.Tick, Sub() Ventana.Close()
        Application.Run(Ventana)
    End Sub
End Module
