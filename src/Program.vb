''' <summary>
''' Shows Form1 modally from an STA thread, so the program ends once that dialog closes.
''' </summary>
Module Program

    <System.STAThread()> _
    Sub Main()
        Dim frm As New Form1
        frm.ShowDialog()
    End Sub

End Module
