' The tests drive the one window that the program drives: its default instance.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Fenetre
    Function Principale() As Global.Scoutocode.FrmScoutocode
        Dim Frm = Global.Scoutocode.My.MyProject.Forms.FrmScoutocode
        If Not Frm.Visible Then Frm.Show()
        Return Frm
    End Function

    ''' <summary>Types Message, picks the tab Onglet, clicks "Coder" and returns the coded text.</summary>
    Function Coder(ByVal Onglet As TabPage, ByVal Message As String) As String
        Dim Frm = Principale()
        Frm.TxtACoder.Text = Message
        Frm.TabBas.SelectedTab = Onglet
        Frm.CmdCoder.PerformClick()
        Return Frm.TxtCode.Text
    End Function

    ''' <summary>Runs Action, closes the message box that it shows and returns the box's message
    ''' (Mono's message box form keeps it in its field msgbox_text).</summary>
    Function MessageAffiche(ByVal Action As Action) As String
        Dim Boite As Form = Nothing
        Dim Minuteur As New Timer With {.Interval = 200}
        AddHandler Minuteur.Tick, Sub()
                                      For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
                                          If F.Modal Then Boite = F : F.Close()
                                      Next
                                      If Boite IsNot Nothing Then Minuteur.Stop()
                                  End Sub
        Minuteur.Start()
        Action()
        Minuteur.Stop()
        If Boite Is Nothing Then Return Nothing
        Return Boite.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Boite)
    End Function
End Module
