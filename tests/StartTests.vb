' The program's forms are default instances shared by all its code, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub MainFormLoadsWithItsTabPages()
        Dim main As FRM_main = Global.ECU_Control_Tool.My.MyProject.Forms.FRM_main
        main.Show()
        Application.DoEvents()
        Dim names = main.TBC_Main.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name).ToArray()
        Assert.Equal({"TBP_Main_Map", "TBP_Main_Setup", "TBP_Main_Input", "TBP_Main_Output", "TBP_Main_Can", "TBP_Main_Appl", "TBP_Main_Monitor"}, names.Take(7).ToArray())
        Assert.True(main.TSE_Main.Items.Count > 0)
    End Sub

End Class
