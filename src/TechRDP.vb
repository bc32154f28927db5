''' <summary>
''' distruggi ends the Windows Forms application by stopping all its message loops.
''' </summary>
Module TechRDP
    Public Sub distruggi()
        System.Windows.Forms.Application.Exit()
    End Sub
End Module
