Module Program
    ''' <summary>Lists the R engines named on the command line and writes the place of the one picked, 0 for none.</summary>
    Sub Main(args As String())
        Dim form As New frmREngines()
        form.KryptonListBox1.Items.AddRange(args)
        form.ShowDialog()
        Console.WriteLine(form.selectedREngine)
    End Sub
End Module
