Option Explicit On

Public Class DlgDecalage
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Code exécuté lorsque l'utisateur clique sur "Valider" :
        ' conversion des valeurs données par l'utilisateur en nombres et décalage

        Dim ValeurDepart As String
        Dim ValeurFin As String
        Dim DepartEstNombre As Boolean
        Dim FinEstNombre As Boolean
        Dim Depart As Short
        Dim Fin As Short

        ' Trimming and upper-casing first let " k " count as K, and accents are replaced before
        ' the letter test.
        ValeurDepart = Codes.RemplacerAccents(UCase(Trim(ConfDepart.Text)))
        ValeurFin = Codes.RemplacerAccents(UCase(Trim(ConfFin.Text)))

        'Traitement de la valeur de départ
        If ValeurDepart = "" Then
            MsgBox("Valeur de départ incorrecte : Le champ est vide !", MsgBoxStyle.Exclamation, "Erreur")
            Exit Sub
        ElseIf IsNumeric(ValeurDepart) Then
            ' A number is taken modulo 26, so 30 acts as 4 and -1 as 25.
            Depart = (CDbl(ValeurDepart) Mod 26 + 26) Mod 26
            DepartEstNombre = True
        ElseIf ValeurDepart.Length > 1 Then
            MsgBox("Valeur de départ incorrecte !", MsgBoxStyle.Exclamation, "Erreur")
            Exit Sub
        ElseIf Codes.EstLettre(ValeurDepart) Then
            ' Letters map to their alphabet position: A is 1, and K is 75 − 64 = 11.
            Depart = Asc(ValeurDepart) - 64
            DepartEstNombre = False
        Else
            MsgBox("Valeur de départ incorrecte !", MsgBoxStyle.Exclamation, "Erreur")
            Exit Sub
        End If

        'Traitement de la valeur de fin
        If ValeurFin = "" Then
            MsgBox("Valeur de fin incorrecte : Le champ est vide !", MsgBoxStyle.Exclamation, "Erreur")
            Exit Sub
        ElseIf IsNumeric(ValeurFin) Then
            Fin = (CDbl(ValeurFin) Mod 26 + 26) Mod 26
            FinEstNombre = True
        ElseIf ValeurFin.Length > 1 Then
            MsgBox("Valeur de fin incorrecte !", MsgBoxStyle.Exclamation, "Erreur")
            Exit Sub
        ElseIf Codes.EstLettre(ValeurFin) Then
            Fin = Asc(ValeurFin) - 64
            FinEstNombre = False
        Else
            MsgBox("Valeur de fin incorrecte !", MsgBoxStyle.Exclamation, "Erreur")
            Exit Sub
        End If

        'Test de cohérence pour les nombres (1 sur deux minimum doit être une lettre)
        If DepartEstNombre And FinEstNombre Then
            MsgBox("Au moins une des deux valeurs doit être une lettre !", MsgBoxStyle.Exclamation, "Erreur")
            Exit Sub
        End If
        'Test de cohérence pour la position de lettre dans la conf de décalage : (pour coder => valeur de départ, pour décoder => valeur de fin)
        If DepartEstNombre And ConfType.SelectedIndex = 0 Then
            MsgBox("En mode 'Coder un message', la valeur de départ doit être une lettre", MsgBoxStyle.Exclamation, "Erreur")
            Exit Sub
        ElseIf FinEstNombre And ConfType.SelectedIndex = 1 Then
            MsgBox("En mode 'Décoder un message', la valeur de fin doit être une lettre", MsgBoxStyle.Exclamation, "Erreur")
            Exit Sub
        End If

        'On enregistre le décalage dans le formulaire principal
        FrmScoutocode.ConfDecalageDecalage.Value = Fin - Depart
        ' Marks the shift as using numbers whenever either side was given as one.
        FrmScoutocode.ConfDecalageNombres.Checked = (DepartEstNombre Or FinEstNombre)
        FrmScoutocode.ConfDecalageType.SelectedIndex = ConfType.SelectedIndex

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DlgDecalage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Coding is preselected, so the mode checks on validation start from a valid index.
        ConfType.SelectedIndex = 0
    End Sub
End Class
