' Picks the D-series MCU array by direction; for "Write", the write array is reset to element
' defaults.
Partial Module WriteRead_ECU

#Region "EcuObjects_D読込"
    '****************************************************************
    '* Name    : EcuObjects_D(String)
    '* Content : D系オブジェクト用定数格納処理
    '****************************************************************
    Public Sub EcuObjects_D(ByVal myWay As String)

        Dim WorkArray As Array = ReadMCU_D

        If myWay Is "Write" Then
            WorkArray = WriteMCU_D
            ' Resets every element of WriteMCU_D itself, because WorkArray refers to that same
            ' array object.
            Array.Clear(WorkArray, 0, WorkArray.Length)
        End If

    End Sub
#End Region

End Module
