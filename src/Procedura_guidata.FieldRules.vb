' Partial form class that releases its designer components on disposal and keeps the wizard's
' controls consistent with its combo boxes. Abilita_Disabilita reads ComboBoxEnableUscitaAnalogica
' and ComboBoxTipoUscita together to set the analog-output images and which controls are enabled.
' The ComboBoxINType handler maps each of four input types to a pair of dip-switch images and a
' shared maximum for two numeric inputs.
Option Explicit On


Partial Public Class Procedura_guidata

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed components are left
        ' alone. The Nothing check covers forms where the designer created no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the form's own resources are released even when
        ' there are no components.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form

    Private Sub Abilita_Disabilita()

        ' Only index 0 turns the analog output on. Any other index, including -1 when nothing is
        ' selected, disables every related control and shows the deviatore_su image.
        If Me.ComboBoxEnableUscitaAnalogica.SelectedIndex = 0 Then
            Me.PictureBoxAnalogOutputOld.Image = My.Resources.deviatore_giu
            Me.PictureBoxAnalogOutputNew.Image = My.Resources.deviatore_giu
            Me.ComboBoxTipoUscita.Enabled = True
            Me.LabelUscitaAnalogica.Enabled = True

            ' Exactly one group box is enabled while the output is on: index 0 picks Corrente and
            ' any other index picks Tensione.
            If Me.ComboBoxTipoUscita.SelectedIndex = 0 Then
                Me.DratefenGroupBoxUscitaAnalogicaCorrente.Enabled = True
                Me.DratefenGroupBoxUscitaAnalogicaTensione.Enabled = False
            Else
                Me.DratefenGroupBoxUscitaAnalogicaCorrente.Enabled = False
                Me.DratefenGroupBoxUscitaAnalogicaTensione.Enabled = True
            End If
        Else
            Me.PictureBoxAnalogOutputOld.Image = My.Resources.deviatore_su
            Me.PictureBoxAnalogOutputNew.Image = My.Resources.deviatore_su
            Me.DratefenGroupBoxUscitaAnalogicaCorrente.Enabled = False
            Me.DratefenGroupBoxUscitaAnalogicaTensione.Enabled = False
            Me.ComboBoxTipoUscita.Enabled = False
            Me.LabelUscitaAnalogica.Enabled = False
        End If
    End Sub

    Private Sub ComboBoxTipoUscita_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipoUscita.SelectedIndexChanged
        ' Re-running the whole method reapplies both combo boxes' states, not just the output
        ' type.
        Abilita_Disabilita()
    End Sub


    Private Sub ComboBoxINType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxINType.SelectedIndexChanged
        ' Indexes 0 to 3 set the two dip images as an off/on pattern and cap both inputs. For
        ' example, index 2 gives Dip1 off, Dip2 on and a maximum of 850. Any other index changes
        ' nothing.
        If Me.ComboBoxINType.SelectedIndex = 0 Then
            Me.PictureBoxDip1InputScale.BackgroundImage = My.Resources.dip_generic_off
            Me.PictureBoxDip2InputScale.BackgroundImage = My.Resources.dip_generic_off
            Me.PictureBoxDip1InputScaleNew.BackgroundImage = My.Resources.dip_generic_off
            Me.PictureBoxDip2InputScaleNew.BackgroundImage = My.Resources.dip_generic_off

            ' If a current Value is above the new Maximum, NumericUpDown lowers it to the Maximum.
            Me.NumericUpDownStopInput.Maximum = 150
            Me.NumericUpDownStopInput2.Maximum = 150
        ElseIf Me.ComboBoxINType.SelectedIndex = 1 Then
            Me.PictureBoxDip1InputScale.BackgroundImage = My.Resources.dip_generic_on
            Me.PictureBoxDip2InputScale.BackgroundImage = My.Resources.dip_generic_off
            Me.PictureBoxDip1InputScaleNew.BackgroundImage = My.Resources.dip_generic_on
            Me.PictureBoxDip2InputScaleNew.BackgroundImage = My.Resources.dip_generic_off

            Me.NumericUpDownStopInput.Maximum = 500
            Me.NumericUpDownStopInput2.Maximum = 500
        ElseIf Me.ComboBoxINType.SelectedIndex = 2 Then
            Me.PictureBoxDip1InputScale.BackgroundImage = My.Resources.dip_generic_off
            Me.PictureBoxDip2InputScale.BackgroundImage = My.Resources.dip_generic_on
            Me.PictureBoxDip1InputScaleNew.BackgroundImage = My.Resources.dip_generic_off
            Me.PictureBoxDip2InputScaleNew.BackgroundImage = My.Resources.dip_generic_on

            Me.NumericUpDownStopInput.Maximum = 850
            Me.NumericUpDownStopInput2.Maximum = 850
        ElseIf Me.ComboBoxINType.SelectedIndex = 3 Then
            Me.PictureBoxDip1InputScale.BackgroundImage = My.Resources.dip_generic_on
            Me.PictureBoxDip2InputScale.BackgroundImage = My.Resources.dip_generic_on
            Me.PictureBoxDip1InputScaleNew.BackgroundImage = My.Resources.dip_generic_on
            Me.PictureBoxDip2InputScaleNew.BackgroundImage = My.Resources.dip_generic_on

            Me.NumericUpDownStopInput.Maximum = 1200
            Me.NumericUpDownStopInput2.Maximum = 1200
        End If

    End Sub

End Class
