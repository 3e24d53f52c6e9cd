Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter runs each time focus moves into this tab, so the button states are reset on every
    ''' visit, not only the first.
    ''' </summary>
    Private Sub TabUnitOfMeasureConv_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabUnitOfMeasureConv.Enter

        'Purpose: When the User Enters this tab, Disable All Buttons and
        '           Enable edit button IF there are any rocords in BindingSource
        '-------------------------
        'Code History--------------------------------------------------------------------------
        'Number     Date         What changed and why                               
        '                        User can change UOM's in List tab
        '         3/22/2012      Should Process When User enters Tab
        '****************************************************************************************
        On Error GoTo Err_TabUnitOfMeasureConv_Enter

        'Deactivate all buttons
        Undo_Toolbar_Button.Enabled = False
        ' Each command exists as a separate toolbar button and menu item, so both must be switched
        ' off.
        Undo_EditMenu.Enabled = False
        Redo_Toolbar_Button.Enabled = False
        Redo_EditMenu.Enabled = False
        Save_Toolbar_Button.Enabled = False
        Save_FileMenu.Enabled = False
        Delete_EditMenu.Enabled = False
        Delete_Toolbar_Button.Enabled = False
        'if records are there Enable edit button
        If Me.TblRecipesBindingSource.Count <> 0 Then
            ' Any record at all turns the edit button on. A count of zero leaves it off.
            Me.Edit_ToolbarButton.Enabled = True
        Else
            Me.Edit_ToolbarButton.Enabled = False
        End If

        'End processing
Exit_Handler:
        Exit Sub
Err_TabUnitOfMeasureConv_Enter:
        ' On any error the message is shown and the sub exits. Buttons already switched off stay
        ' off, and the rest keep their earlier state.
        MsgBox(Err.Description)
        Resume Exit_Handler


    End Sub


End Class
