' Clears APL_COM's WriteMCU_A array on the Write path; other paths change nothing.
Partial Module WriteRead_ECU

    Public Sub EcuObjects_A(ByVal myWay As String)

        Dim ecuObject As Array = APL_COM.ReadMCU_A
        ' Array.Clear resets every element to its type's default value.
        If myWay Is "Write" Then ecuObject = APL_COM.WriteMCU_A : Array.Clear(ecuObject, 0, ecuObject.Length)

    End Sub

End Module
