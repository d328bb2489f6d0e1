' The tests drive the one window that the program drives: its default instance.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Fenetre
    Function Principale() As Global.Scoutocode.FrmScoutocode
        Dim Frm = Global.Scoutocode.My.MyProject.Forms.FrmScoutocode
        If Not Frm.Visible Then Frm.Show()
        Return Frm
    End Function
End Module
