' Implements part of a multi-page setup wizard form. The current page is held in the shared
' integer stato. The Back button maps each known page to the page it returns to and sets which of
' Back and Next are enabled. Every click ends with nuovaTab, which runs after stato is updated, so
' the display follows the new value. The phone-number boxes get a leading plus sign when focus
' leaves them. Changes to the alarm controls for input 1 and for the power supply are passed on to
' AlarmIN1 and AlarmVrete.
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

#Region "tab applicazione"
    ''' <summary>
    ''' When focus leaves the box, a plus is added only if the text lacks one. For example, 3912345
    ''' becomes +3912345, while +39 stays as it is. An empty box becomes a lone plus, so a number
    ''' field the user skipped still ends up non-empty.
    ''' </summary>
    Private Sub TextBoxNUMOUT1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxNUMOUT1.Leave
        If TextBoxNUMOUT1.Text.StartsWith("+") <> True Then
            TextBoxNUMOUT1.Text = "+" & TextBoxNUMOUT1.Text
        End If
    End Sub
    ''' <summary>
    ''' Follows the same rule as the first number box: only a missing leading plus is added, so
    ''' tabbing through a box more than once never adds a second plus.
    ''' </summary>
    Private Sub TextBoxNUMOUT2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxNUMOUT2.Leave
        If TextBoxNUMOUT2.Text.StartsWith("+") <> True Then
            TextBoxNUMOUT2.Text = "+" & TextBoxNUMOUT2.Text
        End If
    End Sub
    Private Sub TextBoxNUMOUT3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxNUMOUT3.Leave
        If TextBoxNUMOUT3.Text.StartsWith("+") <> True Then
            TextBoxNUMOUT3.Text = "+" & TextBoxNUMOUT3.Text
        End If
    End Sub
    ''' <summary>
    ''' Every one of the five number boxes uses this same test, so a change to the prefix rule has
    ''' to be made in all five handlers.
    ''' </summary>
    Private Sub TextBoxNUMOUT4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxNUMOUT4.Leave
        If TextBoxNUMOUT4.Text.StartsWith("+") <> True Then
            TextBoxNUMOUT4.Text = "+" & TextBoxNUMOUT4.Text
        End If
    End Sub
    Private Sub TextBoxNUMOUT5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxNUMOUT5.Leave
        If TextBoxNUMOUT5.Text.StartsWith("+") <> True Then
            TextBoxNUMOUT5.Text = "+" & TextBoxNUMOUT5.Text
        End If
    End Sub
    ' Ingresso1
    Private Sub ComboBoxAlarmEnableIN1R_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxAlarmEnableIN1R.SelectedIndexChanged
        ' The enable combo, the SMS and action checkboxes and the command combo for input 1 all
        ' route to AlarmIN1, so it runs again whenever any one of them changes. These WinForms
        ' events also fire when code sets the value, not only when the user does.
        AlarmIN1()
    End Sub
    Private Sub CheckBoxInviaSMSIN1R_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxInviaSMSIN1R.CheckedChanged
        AlarmIN1()
    End Sub
    Private Sub CheckBoxEseguiAzioneIN1R_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxEseguiAzioneIN1R.CheckedChanged
        AlarmIN1()
    End Sub
    Private Sub ComboBoxComandoIN1R_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxComandoIN1R.SelectedIndexChanged
        AlarmIN1()
    End Sub
    ' Alimentazione
    Private Sub ComboBoxAlarmEnableVreteR_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxAlarmEnableVreteR.SelectedIndexChanged
        ' The same pattern applies to the power-supply alarm: all four of its controls funnel into
        ' AlarmVrete, so none of them is handled separately.
        AlarmVrete()
    End Sub
    Private Sub CheckBoxInviaSMSVreteR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxInviaSMSVreteR.CheckedChanged
        AlarmVrete()
    End Sub
    Private Sub CheckBoxEsegueAzioneVReteR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxEsegueAzioneVReteR.CheckedChanged
        AlarmVrete()
    End Sub
    Private Sub ComboBoxComandoBlackoutR_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxComandoBlackoutR.SelectedIndexChanged
        AlarmVrete()
    End Sub

#End Region

    ''' <summary>
    ''' Steps back one wizard page. A state that matches no branch leaves stato unchanged, and
    ''' nuovaTab still runs.
    ''' </summary>
    Private Sub btnIndietro2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndietro2.Click
        ' The branch for 1 goes back to the start page and enables Next. The branches for 3, 4, 6,
        ' 7, 8, 10 and 43 disable Next. Of these, 3, 6, 7 and 43 also show the not-connected status.
        If stato = 1 Then
            ' Returning to page 0 is the only branch that disables Back, because no earlier page
            ' exists.
            stato = 0
            btnIndietro2.Enabled = False
            btnAvanti.Enabled = True
        ElseIf stato = 3 Then
            stato = 1

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 6 Then
            stato = 3
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 7 Then
            stato = 6
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 43 Then
            stato = 1
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf (stato = 4) Then
            ' Page 4 is the only branch that calls bl_reset. It does so before going back to page
            ' 1 and stopping Timer4.
            bl_reset()
            stato = 1
            Timer4.Stop()
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = False
        ElseIf (stato = 8) Then
            stato = 3
            ' Timer4 is stopped only when leaving page 4 or page 8. Every other branch leaves it
            ' running in whatever state it was in.
            Timer4.Stop()
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = False
        ElseIf (stato = 10) Then

            stato = 3

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = False
        ElseIf (stato = 50) Then

            ' Backward order does not follow the numbers. From 11 the wizard goes to 50 and then
            ' to 10, because page 50 sits between 10 and 11.
            stato = 10

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 11) Then

            stato = 50

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 12) Then

            stato = 11

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 29) Then

            stato = 12

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 13) Then

            ' Page 29 sits between 12 and 13, so going back from 13 goes to 29 and then to 12.
            stato = 29

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True

        ElseIf (stato = 14) Then
            stato = 13

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 15) Then

            stato = 14

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 16) Then

            stato = 15

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 17) Then

            ' Going back from 17 jumps to 13 and skips 14 to 16. Those pages are only reached
            ' going back from 16, 15 and 14.
            stato = 13

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 46) Then

            ' Pages 46 to 49 form a chain back to 17. From 49, going back visits 48, 47 and 46,
            ' then 17.
            stato = 17

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True

        ElseIf (stato = 47) Then

            stato = 46

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True

        ElseIf (stato = 48) Then

            stato = 47

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True

        ElseIf (stato = 49) Then

            stato = 48

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 18) Then

            stato = 17

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 19) Then

            stato = 18

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 20) Then

            stato = 19

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 21) Then

            stato = 20

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 22) Then

            ' Going back from 22 goes to 18 and skips 19 to 21.
            stato = 18

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 23) Then

            stato = 22

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 24) Then

            stato = 23

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 25) Then

            stato = 24

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 26) Then

            stato = 25

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 27) Then

            stato = 26
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 28) Then

            ' Going back from 28 goes to 22 and skips 23 to 27. Likewise, both 31 and 32 return to
            ' 30.
            stato = 22

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True

        ElseIf (stato = 30) Then

            stato = 28

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 31) Then

            stato = 30

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 32) Then

            stato = 30

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 33) Then

            stato = 32

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 38) Then

            stato = 33

            ' On returning to page 33, the extended address-book and date/time groups are enabled
            ' only when offline is False, so the online setting is applied again each time this
            ' page is reached by Back.
            If offline = True Then
                DratefenGroupBoxRubricaEstesa.Enabled = False
                DratefenGroupBoxDataOra.Enabled = False
            Else
                DratefenGroupBoxRubricaEstesa.Enabled = True
                DratefenGroupBoxDataOra.Enabled = True
            End If

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 39) Then

            stato = 38
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 40) Then

            stato = 39
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 41) Then

            stato = 40
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 9) Then

            ' Page 9 comes after 41 in backward order, and 34 comes after 9. So going back from 34
            ' visits 9, then 41, then 40.
            stato = 41
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 34) Then

            stato = 9
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 35) Then

            stato = 34
            btnIndietro2.Enabled = True
            ' Pages 35 and 36 both lead back to a page with Next disabled. The user cannot go
            ' forward again from 34 or 35 until other code enables Next.
            btnAvanti.Enabled = False

        ElseIf (stato = 36) Then

            stato = 35
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = False


        End If
        ' nuovaTab is called even when stato matched no branch, for example at page 0. In that
        ' case it only refreshes the current page.
        nuovaTab()

    End Sub

    Private Sub Label89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label89.Click

    End Sub

    Private Sub TextBoxNRCentroServizi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNRCentroServizi.TextChanged

    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick

    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components exists only when the designer has created components. It is disposed only
        ' when disposing is True, meaning a Dispose call rather than finalization. The base form
        ' is disposed in both cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
