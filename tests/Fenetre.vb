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

    ''' <summary>Runs Action and, once it shows a new modal form, hands that form to Reponse.</summary>
    Sub Pendant(ByVal Action As Action, ByVal Reponse As Action(Of Form))
        Dim Avant = Application.OpenForms.Cast(Of Form).ToList()
        Dim Minuteur As New Timer With {.Interval = 200}
        AddHandler Minuteur.Tick, Sub()
                                      Dim Modale = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(F) F.Modal AndAlso Not Avant.Contains(F))
                                      If Modale IsNot Nothing Then Minuteur.Stop() : Reponse(Modale)
                                  End Sub
        Minuteur.Start()
        Action()
        Minuteur.Stop()
    End Sub

    ''' <summary>Runs Action, closes the message box that it shows and returns the box's message
    ''' (Mono's message box form keeps it in its field msgbox_text).</summary>
    Function MessageAffiche(ByVal Action As Action) As String
        Dim Texte As String = Nothing
        Pendant(Action, Sub(Boite)
                            Texte = Boite.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Boite)
                            Boite.Close()
                        End Sub)
        Return Texte
    End Function
End Module
