Partial Public Class frmMain

    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' KeyPress catches typed characters in the unit box. Picking from the list is caught by
    ''' SelectionChangeCommitted, and other keys by PreviewKeyDown.
    ''' </summary>
    Private Sub cboUOM12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM12.KeyPress
        ' KeyPress is raised before the typed character reaches the box, and e is left untouched,
        ' so the character is still entered as usual. The flag is set whether or not the text
        ' really ends up different: a Backspace in an already empty unit box still sets it.
        editChange = True
    End Sub

    ''' <summary>
    ''' This is the same single assignment as unit box 12. Assigning True when the flag is already
    ''' True changes nothing, so the order in which the three handlers on one unit box run does not
    ''' matter.
    ''' </summary>
    Private Sub cboUOM13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM13.KeyPress
        editChange = True
    End Sub

    ''' <summary>
    ''' One keystroke that produces a character runs PreviewKeyDown, then KeyDown, then KeyPress.
    ''' For this box, cboUOM14_PreviewKeyDown sets the flag first for that key, and this handler
    ''' then sets it again.
    ''' </summary>
    Private Sub cboUOM14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM14.KeyPress
        editChange = True
    End Sub

    ''' <summary>
    ''' Every handler in this file assigns True and none assigns False. Pressing a key can therefore
    ''' raise the flag but never clear it.
    ''' </summary>
    Private Sub cboUOM15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM15.KeyPress
        editChange = True
    End Sub

    ''' <summary>
    ''' Key events fire only for keyboard input. Text written into the box by code raises neither
    ''' KeyPress nor PreviewKeyDown, so filling the boxes from data leaves the flag as it was, which
    ''' a TextChanged handler would not.
    ''' </summary>
    Private Sub cboUOM16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM16.KeyPress
        editChange = True
    End Sub

    ''' <summary>
    ''' The sender and e arguments are ignored, so the result does not depend on which key was typed
    ''' or on the box's current text. Any character key counts the same.
    ''' </summary>
    Private Sub cboUOM17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM17.KeyPress
        editChange = True
    End Sub

    ''' <summary>
    ''' The handler runs on the UI thread as part of the box's own message handling. The assignment
    ''' is therefore done before the next keystroke is processed.
    ''' </summary>
    Private Sub cboUOM18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM18.KeyPress
        editChange = True
    End Sub

    Private Sub cboUOM19_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM19.KeyPress
        editChange = True
    End Sub

    ''' <summary>
    ''' Handles ties this method to cboUOM20 through its WithEvents field. Renaming the control in
    ''' the designer means the Handles clause has to name the new field as well.
    ''' </summary>
    Private Sub cboUOM20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM20.KeyPress
        editChange = True
    End Sub

    Private Sub cboUOM21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM21.KeyPress
        editChange = True
    End Sub

    ''' <summary>
    ''' This is the last KeyPress handler for the unit boxes. Its body matches the others, so a
    ''' change in what counts as an edit has to be repeated in each copy.
    ''' </summary>
    Private Sub cboUOM22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM22.KeyPress
        editChange = True
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user picks an item from the list. Setting
    ''' SelectedIndex or binding data from code does not raise it, so filling the box with a recipe
    ''' does not set the flag.
    ''' </summary>
    Private Sub cboUOM1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM1.SelectionChangeCommitted
        ' A mouse pick in the dropdown raises no key event. Without this handler, choosing a unit
        ' with the mouse would not reach cboUOM1_PreviewKeyDown and would leave the flag
        ' unchanged.
        editChange = True

    End Sub

    Private Sub cboUOM2_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM2.SelectionChangeCommitted
        editChange = True

    End Sub
    Private Sub cboUOM3_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM3.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM4_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM4.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM5_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM5.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM6_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM6.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM7_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM7.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM8_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM8.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM9_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM9.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM10_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM10.SelectionChangeCommitted
        ' If the user opens the list with the keyboard and then picks an item, both this handler
        ' and cboUOM10_PreviewKeyDown set the flag. That is harmless, because the only value ever
        ' written is True.
        editChange = True

    End Sub

    Private Sub cboUOM11_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM11.SelectionChangeCommitted
        editChange = True
    End Sub

    ''' <summary>
    ''' For unit boxes 12 through 22, three handlers feed the same flag: KeyPress for characters,
    ''' PreviewKeyDown for every key, and this one for list picks.
    ''' </summary>
    Private Sub cboUOM12_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM12.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM13_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM13.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM14_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM14.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM15_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM15.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM16_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM16.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM17_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM17.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM18_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM18.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM19_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM19.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM20_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM20.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboUOM21_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM21.SelectionChangeCommitted
        editChange = True
    End Sub

    ''' <summary>
    ''' This is the last list-pick handler. Unit boxes 1 through 22 each have one, so a mouse choice
    ''' in any unit box sets the flag.
    ''' </summary>
    Private Sub cboUOM22_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUOM22.SelectionChangeCommitted
        editChange = True
    End Sub


    ''' <summary>
    ''' Typed characters in a note field mark the recipe as edited. The PreviewKeyDown handlers
    ''' further down cover note fields 1 through 22 for every key.
    ''' </summary>
    Private Sub txtExtraNote7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote7.KeyPress
        ' For a typed letter this sets the flag a second time on the same keystroke, after
        ' txtExtraNote7_PreviewKeyDown has already set it.
        editChange = True
    End Sub

    Private Sub txtExtraNote8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote8.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote9.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote10.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote11.KeyPress
        editChange = True
    End Sub

    ''' <summary>
    ''' e.KeyChar is not checked. Control characters that reach KeyPress, such as Backspace, set the
    ''' flag just as letters do.
    ''' </summary>
    Private Sub txtExtraNote12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote12.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote13.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote14.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote15.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote16.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote17.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote18.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote19_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote19.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote20.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote21.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote22.KeyPress
        ' This is the last note-field KeyPress handler. Notes 7 through 22 each have one here.
        editChange = True
    End Sub


    ''' <summary>
    ''' KeyPress fires only for character keys, Enter and Backspace. The PreviewKeyDown handler
    ''' below also catches Delete and navigation keys.
    ''' </summary>
    Private Sub RtxtDirections_Entry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RtxtDirections_Entry.KeyPress
        ' Every keystroke that reaches KeyPress has already passed through
        ' RtxtDirections_Entry_PreviewKeyDown below. For this box, the assignment here only
        ' repeats a value that is already set.
        editChange = True

    End Sub

    ''' <summary>
    ''' PreviewKeyDown fires for every key, including Tab, arrows and Shift. The flag therefore
    ''' means a key was pressed in the field, not that its text changed. Tabbing through this box
    ''' sets it.
    ''' </summary>
    Private Sub RtxtDirections_Entry_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles RtxtDirections_Entry.PreviewKeyDown
        ' A mouse click into the box raises no key event, so merely clicking into the directions
        ' leaves the flag unchanged. It changes only once a key is pressed while the box has
        ' focus.
        editChange = True
    End Sub

    ''' <summary>
    ''' Any key in the comments box marks the recipe as edited, Tab and arrows included.
    ''' </summary>
    Private Sub RtxtComments_Entry_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles RtxtComments_Entry.PreviewKeyDown
        ' Shift or Ctrl pressed alone also raises PreviewKeyDown. For example, pressing Ctrl+C to
        ' copy a comment sets the flag even though the text is not changed.
        editChange = True
    End Sub

    ''' <summary>
    ''' Any key in the title, category, type, serves or prep time fields marks the recipe as edited,
    ''' Tab and arrows included.
    ''' </summary>
    Private Sub txtRecipe_Title_Entry_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtRecipe_Title_Entry.PreviewKeyDown
        ' e.IsInputKey is not changed, so after this runs the key is processed exactly as it would
        ' be without the handler. The handler only observes the key.
        editChange = True
    End Sub
    Private Sub cboRecipe_Category_Entry_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboRecipe_Category_Entry.PreviewKeyDown
        ' The category box is also checked on Leave further down. A key pressed here sets the flag
        ' even when that check later rejects the typed category.
        editChange = True
    End Sub
    Private Sub cboRecipe_Type_Entry_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboRecipe_Type_Entry.PreviewKeyDown
        ' For a combo box, opening the dropdown with F4 or Alt+Down is a key press too. It sets
        ' the flag before any item has been chosen.
        editChange = True
    End Sub
    Private Sub txtServes_Entry_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtServes_Entry.PreviewKeyDown
        ' The key is not inspected, so a letter typed into the serves field sets the flag just as
        ' a digit does.
        editChange = True
    End Sub
    Private Sub txtPrep_Time_Entry_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtPrep_Time_Entry.PreviewKeyDown
        ' Escape and function keys reach PreviewKeyDown as well. Pressing Escape in the prep time
        ' field still sets the flag.
        editChange = True
    End Sub

    ''' <summary>
    ''' This method has no Handles clause. Declaring a method with a matching signature does not
    ''' subscribe it to an event, so it runs only when attached to cboIngredient1 with AddHandler.
    ''' </summary>
    Private Sub cboIngredient1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient2_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient3_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient4_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient5_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient6_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient7_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient8_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient9_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient10_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient11_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient12_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient13_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient14_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient15_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient16_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient17_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient18_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient19_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient20_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient21_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    ''' <summary>
    ''' Like the other ingredient handlers, this one has no Handles clause. It reaches
    ''' cboIngredient22 only through AddHandler.
    ''' </summary>
    Private Sub cboIngredient22_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        editChange = True
    End Sub

    ''' <summary>
    ''' Any key in a quantity box marks the recipe as edited, Tab and arrows included.
    ''' </summary>
    Private Sub cboQty1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty1.PreviewKeyDown
        ' Arrow keys used to step through the quantity list pass through PreviewKeyDown first. For
        ' example, Down then Up sets the flag even though the box ends on its original value.
        editChange = True
    End Sub

    Private Sub cboQty2_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty2.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty3_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty3.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty4_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty4.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty5_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty5.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty6_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty6.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty7_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty7.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty8_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty8.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty9_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty9.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty10_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty10.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty11_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty11.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty12_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty12.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty13_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty13.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty14_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty14.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty15_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty15.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty16_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty16.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty17_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty17.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty18_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty18.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty19_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty19.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty20_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty20.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty21_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty21.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboQty22_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboQty22.PreviewKeyDown
        ' This is the last quantity handler. Boxes 1 through 22 each have one, all with the same
        ' single assignment.
        editChange = True
    End Sub

    ''' <summary>
    ''' Any key in a unit box marks the recipe as edited. This adds to the KeyPress and
    ''' SelectionChangeCommitted handlers above.
    ''' </summary>
    Private Sub cboUOM1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM1.PreviewKeyDown
        ' Unit boxes 1 to 11 have PreviewKeyDown and SelectionChangeCommitted handlers in this
        ' file but no KeyPress one. Typed characters still set the flag here, because every key
        ' raises PreviewKeyDown before KeyPress.
        editChange = True
    End Sub

    Private Sub cboUOM2_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM2.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM3_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM3.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM4_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM4.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM5_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM5.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM6_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM6.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM7_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM7.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM8_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM8.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM9_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM9.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM10_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM10.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM11_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM11.PreviewKeyDown
        editChange = True
    End Sub

    ''' <summary>
    ''' For unit box 12 this runs before cboUOM12_KeyPress on a character key. The KeyPress handler
    ''' then repeats the same assignment.
    ''' </summary>
    Private Sub cboUOM12_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM12.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM13_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM13.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM14_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM14.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM15_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM15.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM16_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM16.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM17_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM17.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM18_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM18.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM19_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM19.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM20_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM20.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub cboUOM21_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM21.PreviewKeyDown
        editChange = True
    End Sub

    ''' <summary>
    ''' This is the last unit-box key handler. With it, each of the 22 unit boxes sets the flag for
    ''' any key and for any list pick.
    ''' </summary>
    Private Sub cboUOM22_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboUOM22.PreviewKeyDown
        editChange = True
    End Sub

    ''' <summary>
    ''' Any key in a note field marks the recipe as edited, Tab and arrows included.
    ''' </summary>
    Private Sub txtExtraNote1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote1.PreviewKeyDown
        ' Notes 1 to 6 have only this PreviewKeyDown handler in this file. That is enough to catch
        ' typing, since every key raises it before KeyPress. Notes 7 to 22 also have a KeyPress
        ' handler that repeats the assignment.
        editChange = True
    End Sub

    Private Sub txtExtraNote2_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote2.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote3_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote3.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote4_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote4.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote5_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote5.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote6_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote6.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote7_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote7.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote8_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote8.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote9_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote9.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote10_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote10.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote11_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote11.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote12_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote12.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote13_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote13.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote14_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote14.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote15_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote15.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote16_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote16.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote17_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote17.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote18_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote18.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote19_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote19.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote20_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote20.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote21_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote21.PreviewKeyDown
        editChange = True
    End Sub

    Private Sub txtExtraNote22_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtExtraNote22.PreviewKeyDown
        ' Holding a key down raises PreviewKeyDown again for each auto-repeat. Each time, the same
        ' True is assigned, so a long key press has the same effect as a single one.
        editChange = True
    End Sub

    ''' <summary>
    ''' Runs each time the print preview window closes. When the current recipe has no stored
    ''' picture, the picture box is emptied, so the entry screen shows no image for that recipe.
    ''' </summary>
    Private Sub PrintPreviewDialog1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles PrintPreviewDialog1.FormClosed
        ' Any runtime error in this handler goes to the error label. The label shows the error
        ' text and the handler then returns normally, so no exception leaves it.
        On Error GoTo Err_PrintPreviewDialog1_FormClosed


        ' Rows(0) assumes qryRecipeView holds at least one row. With no rows, or without a
        ' RECIPE_PIC column, the lookup throws and control jumps to the error label. Only a DBNull
        ' picture empties the box; a stored picture leaves the current image in place.
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC")) = True Then
            ' Only the first row of qryRecipeView is checked. If there are several rows, a picture
            ' stored on a later row has no effect here. Setting Image to Nothing only drops the
            ' picture box's reference; this line does not dispose the Image it held.
            RecipePic_PictureBox_Entry.Image = Nothing
        End If

' The normal path falls through to here and leaves before reaching the error block.
Exit_PrintPreviewDialog1_FormClosed:
        ' Without this Exit Sub, the success path would run straight into the MsgBox under the
        ' error label and show a message even though nothing failed.
        Exit Sub


' Reached only through On Error.
Err_PrintPreviewDialog1_FormClosed:
        ' MsgBox gets only the error text here, so it shows with the default OK button and default
        ' caption. The validation warnings below pass an exclamation style and Me.recipetogoMsgBox
        ' as the title instead.
        MsgBox(Err.Description)
        ' Resume sends control to the exit label, so the handler ends after the message instead of
        ' retrying the failed line.
        Resume Exit_PrintPreviewDialog1_FormClosed

    End Sub

    ''' <summary>
    ''' Checks the category when focus leaves the box. Empty text passes without a message. Text
    ''' that does not match a selected list item (SelectedIndex below 0) gets a warning.
    ''' </summary>
    Private Sub cboRecipe_Category_Entry_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRecipe_Category_Entry.Leave
        ' On Error is set before anything else. A failure in any later line, including the MsgBox
        ' or Focus call, then jumps to Err_cboRecipe_Category_Entry_Leave instead of raising out
        ' of the Leave event.
        On Error GoTo Err_cboRecipe_Category_Entry_Leave
        ' An empty category is accepted, so the check only applies once something has been typed.
        If cboRecipe_Category_Entry.Text <> "" Then
            ' SelectedIndex is -1 when the text does not match a selected list item.
            If cboRecipe_Category_Entry.SelectedIndex < 0 Then
                ' Example: if the user picks the third list entry, SelectedIndex is 2 and no
                ' message appears. If they type text matching no entry, it is -1 and this modal
                ' box appears before focus is sent back to the category box.
                MsgBox("Please select a recipe category from the list.", MsgBoxStyle.Exclamation, Me.recipetogoMsgBox)
                ' Focus returns to the box so the user can pick a valid category. The typed text
                ' is left as it is.
                cboRecipe_Category_Entry.Focus()
            End If
        End If
' This label is the single exit point. It is reached either by falling through after the checks or
' by Resume from the error block.
Exit_cboRecipe_Category_Entry_Leave:
        Exit Sub

' Any error during the check shows its description and leaves the handler, so no warning is given
' for that leave.
Err_cboRecipe_Category_Entry_Leave:
        MsgBox(Err.Description)
        ' Resume to the exit label ends the handler without repeating the check. The same error is
        ' therefore not hit again in a loop.
        Resume Exit_cboRecipe_Category_Entry_Leave

    End Sub

    ''' <summary>
    ''' Same rule as the category box. Empty text passes. Text with no selected list item gets a
    ''' warning, and focus returns to the box.
    ''' </summary>
    Private Sub cboRecipe_Type_Entry_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRecipe_Type_Entry.Leave
        ' The layout matches the category check: On Error first, then the two nested tests, then
        ' the exit label and the error block.
        On Error GoTo Err_cboRecipe_Type_Entry_Leave
        ' Text is tested before SelectedIndex. Clearing the box to empty therefore passes
        ' silently, even though SelectedIndex is then -1.
        If cboRecipe_Type_Entry.Text <> "" Then
            If cboRecipe_Type_Entry.SelectedIndex < 0 Then
                ' The title argument Me.recipetogoMsgBox is the same one used for the category
                ' warning, so both checks show the same caption.
                MsgBox("Please select a recipe type from the list.", MsgBoxStyle.Exclamation, Me.recipetogoMsgBox)
                ' Focus returns to the box so the user can pick a valid type. The typed text is
                ' left as it is.
                cboRecipe_Type_Entry.Focus()
            End If
        End If
Exit_cboRecipe_Type_Entry_Leave:
        Exit Sub

' Any error during the check shows its description and leaves the handler without a warning.
Err_cboRecipe_Type_Entry_Leave:
        ' A failure here reports only Err.Description. Focus is not sent back, so the type box
        ' keeps whatever text it had and focus goes wherever the user moved it.
        MsgBox(Err.Description)
        ' Like the category handler, Resume goes to the exit label rather than back to the failed
        ' line, so the check is not retried for this leave.
        Resume Exit_cboRecipe_Type_Entry_Leave
    End Sub



End Class
