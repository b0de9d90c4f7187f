' Groups the handling of the contact-record edit controls on this form. It switches them between
' editable and read-only, binds each one's Text to a column of CONTATTIBindingSource, removes
' those bindings, and blanks every field. Bindings and enabled state are separate concerns here,
' so callers combine the routines as needed. Windows Forms rejects a second binding on the same
' property, so libera_campi has to run before binda_campi is called again.
Partial Public Class appuntamenti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables fifteen of the edit controls. editCO_AGENTE and editCO_PROFILO are bound by
    ''' binda_campi but are not listed here, so they keep whatever Enabled state they already have.
    ''' </summary>
    Private Sub enable_campi()
        Me.editCO_DC.Enabled = True
        Me.editCO_DESC.Enabled = True
        Me.editCO_FIN1.Enabled = True
        Me.editCO_FIN2.Enabled = True
        Me.editCO_FONTE.Enabled = True
        Me.editCO_INI1.Enabled = True
        Me.editCO_INI2.Enabled = True
        Me.editCO_INTERLC.Enabled = True
        Me.editCO_NOTE.Enabled = True
        Me.editCO_RIC.Enabled = True
        Me.editCO_RICHI.Enabled = True
        Me.editCO_TEL.Enabled = True
        Me.editCO_TIPOAPP.Enabled = True
        Me.editCO_PERSONA.Enabled = True
        Me.editCO_INDIR.Enabled = True

    End Sub
    ''' <summary>
    ''' Disables the same fifteen controls that enable_campi turns on, making the record read-only
    ''' on screen while any bindings stay attached.
    ''' </summary>
    Private Sub disable_campi()

        Me.editCO_DC.Enabled = False
        Me.editCO_DESC.Enabled = False
        Me.editCO_FIN1.Enabled = False
        Me.editCO_FIN2.Enabled = False
        Me.editCO_FONTE.Enabled = False
        Me.editCO_INI1.Enabled = False
        Me.editCO_INI2.Enabled = False
        Me.editCO_INTERLC.Enabled = False
        Me.editCO_NOTE.Enabled = False
        Me.editCO_RIC.Enabled = False
        Me.editCO_RICHI.Enabled = False
        Me.editCO_TEL.Enabled = False
        Me.editCO_TIPOAPP.Enabled = False
        Me.editCO_PERSONA.Enabled = False
        Me.editCO_INDIR.Enabled = False


    End Sub

    ''' <summary>
    ''' Binds each control's Text to the CO_ column of the same suffix, so changing the position of
    ''' CONTATTIBindingSource refreshes all seventeen controls together. The checkboxes
    ''' editCO_SVOLTO, editCO_CONFAPP and editCO_ANNULATO are not bound here.
    ''' </summary>
    Private Sub binda_campi()
        editCO_DC.DataBindings.Add("Text", CONTATTIBindingSource, "CO_DC")
        editCO_DESC.DataBindings.Add("Text", CONTATTIBindingSource, "CO_DESC")
        editCO_FIN1.DataBindings.Add("Text", CONTATTIBindingSource, "CO_FIN1")
        editCO_FIN2.DataBindings.Add("Text", CONTATTIBindingSource, "CO_FIN2")
        editCO_FONTE.DataBindings.Add("Text", CONTATTIBindingSource, "CO_FONTE")
        editCO_INI1.DataBindings.Add("Text", CONTATTIBindingSource, "CO_INI1")
        editCO_INI2.DataBindings.Add("Text", CONTATTIBindingSource, "CO_INI2")
        editCO_INTERLC.DataBindings.Add("Text", CONTATTIBindingSource, "CO_INTERLC")
        editCO_NOTE.DataBindings.Add("Text", CONTATTIBindingSource, "CO_NOTE")
        editCO_RIC.DataBindings.Add("Text", CONTATTIBindingSource, "CO_RIC")
        editCO_RICHI.DataBindings.Add("Text", CONTATTIBindingSource, "CO_RICHI")
        editCO_TEL.DataBindings.Add("Text", CONTATTIBindingSource, "CO_TEL")
        editCO_TIPOAPP.DataBindings.Add("Text", CONTATTIBindingSource, "CO_TIPOAPP")
        editCO_AGENTE.DataBindings.Add("Text", CONTATTIBindingSource, "CO_AGENTE")

        editCO_PERSONA.DataBindings.Add("Text", CONTATTIBindingSource, "CO_PERSONA")
        editCO_INDIR.DataBindings.Add("Text", CONTATTIBindingSource, "CO_INDIR")
        editCO_PROFILO.DataBindings.Add("Text", CONTATTIBindingSource, "CO_PROFILO")

    End Sub

    ''' <summary>
    ''' Clears the binding collection of every control that binda_campi binds, detaching them from
    ''' the source rows. Clearing editCO_FONTE a second time finds an empty collection and changes
    ''' nothing.
    ''' </summary>
    Private Sub libera_campi()
        editCO_AGENTE.DataBindings.Clear()
        editCO_TIPOAPP.DataBindings.Clear()
        editCO_DC.DataBindings.Clear()
        editCO_DESC.DataBindings.Clear()
        editCO_FIN1.DataBindings.Clear()
        editCO_FIN2.DataBindings.Clear()
        editCO_FONTE.DataBindings.Clear()
        editCO_INI1.DataBindings.Clear()
        editCO_INI2.DataBindings.Clear()
        editCO_INTERLC.DataBindings.Clear()
        editCO_NOTE.DataBindings.Clear()
        editCO_RIC.DataBindings.Clear()
        editCO_RICHI.DataBindings.Clear()
        editCO_TEL.DataBindings.Clear()
        editCO_FONTE.DataBindings.Clear()
        editCO_PERSONA.DataBindings.Clear()
        editCO_INDIR.DataBindings.Clear()
        editCO_PROFILO.DataBindings.Clear()
    End Sub
    ''' <summary>
    ''' Resets the displayed values only, leaving bindings and Enabled state as they are. It also
    ''' empties telric, desric and profilo, which binda_campi never binds.
    ''' </summary>
    Private Sub azz_campi()
        editCO_AGENTE.Text = ""
        editCO_TIPOAPP.Text = ""
        editCO_DC.Text = ""
        editCO_DESC.Text = ""
        editCO_FIN1.Text = ""
        editCO_FIN2.Text = ""
        editCO_FONTE.Text = ""
        editCO_INI1.Text = ""
        editCO_INI2.Text = ""
        editCO_INTERLC.Text = ""
        editCO_NOTE.Text = ""
        editCO_RIC.Text = ""
        editCO_RICHI.Text = ""
        ' These three checkboxes are reset through Checked, because they hold no text value to
        ' blank.
        editCO_SVOLTO.Checked = False
        editCO_CONFAPP.Checked = False
        editCO_ANNULATO.Checked = False
        editCO_TEL.Text = ""
        telric.Text = ""
        desric.Text = ""
        editCO_FONTE.Text = ""
        editCO_PERSONA.Text = ""
        editCO_INDIR.Text = ""
        editCO_PROFILO.Text = ""
        profilo.Text = ""
    End Sub

End Class
