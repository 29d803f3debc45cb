' Stand-in for the Windows help viewer (hh.exe), which this machine does not have. The program's
' Help > Help starts "hh.exe <help file>"; this window shows which help file was asked for and
' whether it is there. It does not render help files.
Imports System.IO

Public Module Viewer

    Public Sub Main(ByVal args As String())
        ' The program passes the path unquoted, so a path with spaces arrives in several arguments.
        Dim asked As String = String.Join(" ", args)
        Dim found As Boolean = File.Exists(asked.Replace("\"c, Path.DirectorySeparatorChar))
        Dim window As New Form With {.Text = "Help", .Width = 560, .Height = 160}
        window.Controls.Add(New Label With {.Dock = DockStyle.Fill, .Padding = New Padding(12),
            .Text = "Help file asked for:" & vbCrLf & asked & vbCrLf & vbCrLf &
                    If(found, "The help file is there; this stand-in viewer does not show its pages.", "The help file is missing.")})
        Application.Run(window)
    End Sub

End Module
