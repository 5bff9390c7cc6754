''' <summary>
''' Compares the text currently in TextBox1 on the default Form1 instance against a fixed list of
''' strings and reports the result in a message box. The box is read afresh for each comparison, so
''' whatever fills TextBox1 must run before ScanSignatures is called.
''' </summary>
Module SignatureScanner

    Sub ScanSignatures()
        ' The checks form one chain, so at most one threat name is shown, and the scan reports
        ' completion only when no signature matches.
        If Form1.TextBox1.Text.Equals("3174b40e8c115e24ca1dff98c3ab2608") Then
            MsgBox("Win32/DoS.M29Z.Trojan", MsgBoxStyle.Critical, "dorraVik Anti-Virus - Infected File")
        ElseIf Form1.TextBox1.Text.Equals("c2140e3007775ec4155dd8366daca79a") Then
            MsgBox("Win32/DoS.M29Z.Trojan", MsgBoxStyle.Critical, "dorraVik Anti-Virus - Infected File")
        ElseIf Form1.TextBox1.Text.Equals("664263c0f5dbbbdadf66afec63556db3") Then
            MsgBox("Win32/RAT.92QG.Trojan", MsgBoxStyle.Critical, "dorraVik Anti-Virus - Infected File")
        ElseIf Form1.TextBox1.Text.Equals("abe3cc0e33b600e34c0c67b436f4fdb1") Then
            MsgBox("Win32/Flooder.NL.Trojan", MsgBoxStyle.Critical, "dorraVik Anti-Virus - Infected File")
        ElseIf Form1.TextBox1.Text.Equals("2b89663979e05ebb6c2050ee0902e105") Then
            MsgBox("Win32/DoS.NL.Trojan", MsgBoxStyle.Critical, "dorraVik Anti-Virus - Infected File")
        ElseIf Form1.TextBox1.Text.Equals("9805d77d7d7ccad537009caca3d55e37") Then
            MsgBox("Win32/Zlob.A.Trojan", MsgBoxStyle.Critical, "dorraVik Anti-Virus - Infected File")
        ElseIf Form1.TextBox1.Text.Equals("ba52e55841d80c9df53ab8c089c38259") Then
            MsgBox("Win32/Rootkit.Trojan", MsgBoxStyle.Critical, "dorraVik Anti-Virus - Infected File")
        Else
            ' Also reached when TextBox1 is empty.
            MsgBox("Completed The Scan", MsgBoxStyle.Exclamation, "dorraVik Anti-Virus - Scanning Complete")
        End If
    End Sub

End Module
