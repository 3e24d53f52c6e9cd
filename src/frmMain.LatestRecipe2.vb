' Shows the full recipe whose name is the text of a "latest recipe" link label once that link is
' clicked. The handler loads the matching row into the recipe view query table, switches to the
' view tab, and writes each of the 22 ingredient quantities into its text box after passing it
' through Dec2FracView. It then builds a lowercase ingredient listing in the rich text box and
' shows the stored picture, or a bundled placeholder when there is none. Any runtime error along
' the way ends the handler with a message box showing the error text.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Security
Imports Microsoft.SqlServer
Imports System.Net.Mime.MediaTypeNames
Imports System.Math
Imports System.String
Imports System.IO
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "  Control Declaration  "

#End Region

    ''' <summary>
    ''' Runs in a fixed order: fill, switch tab, quantities, listing, picture. The listing reads the
    ''' quantity boxes, so the quantities must be written before it is built. Each of the 22 slots
    ''' becomes quantity, unit, ingredient and note joined by single spaces and followed by a blank
    ''' line. For example, boxes holding "2", "Cups", "Sugar" and "sifted" give "2 cups sugar
    ''' sifted". An unused slot still adds three spaces and two line breaks, so the listing always
    ''' has 22 entries.
    ''' </summary>
    Private Sub Linklbl_LatestRecipe2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linklbl_LatestRecipe2.LinkClicked

        ' Unstructured error handling applies to every statement below. The first failure jumps to
        ' ErrHandler, and the remaining steps are skipped.
        On Error GoTo ErrHandler

        ' Constraint checking is switched off before the fill, so rows that break the dataset's
        ' declared keys or column rules do not make Fill raise an error.
        RecipeToGoDataSet.EnforceConstraints = False
        ' The link label's visible text is passed as the query parameter. The rows loaded
        ' therefore depend on that text exactly as displayed.
        Me.QryRecipeViewTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeView, Linklbl_LatestRecipe2.Text)

        ' The view tab is selected before the controls are filled, so the user sees it even if a
        ' later step fails.
        TabControl1.SelectedTab = TabRecipeView

        ' Only the first returned row is read. If the query returned no rows, Rows(0) raises an
        ' error and control goes straight to the message box. A null quantity skips the
        ' assignment, so that text box keeps whatever text it already held.
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_1")) = False Then
            txtView_Qty1.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_1"))
        End If

        ' The same null guard and fraction conversion repeat for slots 2 through 22. Each slot
        ' pairs column QTY_n with text box txtView_Qtyn.
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_2")) = False Then
            txtView_Qty2.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_2"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_3")) = False Then
            txtView_Qty3.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_3"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_4")) = False Then
            txtView_Qty4.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_4"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_5")) = False Then
            txtView_Qty5.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_5"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_6")) = False Then
            txtView_Qty6.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_6"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_7")) = False Then
            txtView_Qty7.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_7"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_8")) = False Then
            txtView_Qty8.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_8"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_9")) = False Then
            txtView_Qty9.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_9"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_10")) = False Then
            txtView_Qty10.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_10"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_11")) = False Then
            txtView_Qty11.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_11"))
        End If

        ' The slot number in the column name and in the text box name must match. A mismatch would
        ' put one ingredient's amount beside another's.
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_12")) = False Then
            txtView_Qty12.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_12"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_13")) = False Then
            txtView_Qty13.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_13"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_14")) = False Then
            txtView_Qty14.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_14"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_15")) = False Then
            txtView_Qty15.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_15"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_16")) = False Then
            txtView_Qty16.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_16"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_17")) = False Then
            txtView_Qty17.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_17"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_18")) = False Then
            txtView_Qty18.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_18"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_19")) = False Then
            txtView_Qty19.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_19"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_20")) = False Then
            txtView_Qty20.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_20"))
        End If

        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_21")) = False Then
            txtView_Qty21.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_21"))
        End If

        ' The last quantity slot is 22. The listing built next also stops at slot 22, so a recipe
        ' column beyond this number would not appear anywhere in the view.
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_22")) = False Then
            txtView_Qty22.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_22"))
        End If

        'Format the listing in the ingredients rich text box
        RtxtIngredients.Text = LCase((txtView_Qty1.Text) & " " & txtView_UOM1.Text & " " & txtView_Ingredient1.Text & " " & txtView_Note1.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty2.Text & " " & txtView_UOM2.Text & " " & txtView_Ingredient2.Text & " " & txtView_Note2.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty3.Text & " " & txtView_UOM3.Text & " " & txtView_Ingredient3.Text & " " & txtView_Note3.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty4.Text & " " & txtView_UOM4.Text & " " & txtView_Ingredient4.Text & " " & txtView_Note4.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty5.Text & " " & txtView_UOM5.Text & " " & txtView_Ingredient5.Text & " " & txtView_Note5.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty6.Text & " " & txtView_UOM6.Text & " " & txtView_Ingredient6.Text & " " & txtView_Note6.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty7.Text & " " & txtView_UOM7.Text & " " & txtView_Ingredient7.Text & " " & txtView_Note7.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty8.Text & " " & txtView_UOM8.Text & " " & txtView_Ingredient8.Text & " " & txtView_Note8.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty9.Text & " " & txtView_UOM9.Text & " " & txtView_Ingredient9.Text & " " & txtView_Note9.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty10.Text & " " & txtView_UOM10.Text & " " & txtView_Ingredient10.Text & " " & txtView_Note10.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty11.Text & " " & txtView_UOM11.Text & " " & txtView_Ingredient11.Text & " " & txtView_Note11.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty12.Text & " " & txtView_UOM12.Text & " " & txtView_Ingredient12.Text & " " & txtView_Note12.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty13.Text & " " & txtView_UOM13.Text & " " & txtView_Ingredient13.Text & " " & txtView_Note13.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty14.Text & " " & txtView_UOM14.Text & " " & txtView_Ingredient14.Text & " " & txtView_Note14.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty15.Text & " " & txtView_UOM15.Text & " " & txtView_Ingredient15.Text & " " & txtView_Note15.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty16.Text & " " & txtView_UOM16.Text & " " & txtView_Ingredient16.Text & " " & txtView_Note16.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty17.Text & " " & txtView_UOM17.Text & " " & txtView_Ingredient17.Text & " " & txtView_Note17.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty18.Text & " " & txtView_UOM18.Text & " " & txtView_Ingredient18.Text & " " & txtView_Note18.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty19.Text & " " & txtView_UOM19.Text & " " & txtView_Ingredient19.Text & " " & txtView_Note19.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty20.Text & " " & txtView_UOM20.Text & " " & txtView_Ingredient20.Text & " " & txtView_Note20.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty21.Text & " " & txtView_UOM21.Text & " " & txtView_Ingredient21.Text & " " & txtView_Note21.Text & ControlChars.CrLf & ControlChars.CrLf _
                                    & txtView_Qty22.Text & " " & txtView_UOM22.Text & " " & txtView_Ingredient22.Text & " " & txtView_Note22.Text & ControlChars.CrLf & ControlChars.CrLf)

        ' A null picture column shows the bundled placeholder image. In this branch the picture
        ' box's SizeMode is left as it was.
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_PIC")) Then
            RecipePic_PictureBox_View.Image = My.Resources.unavailableRecipePic
        Else

            ' The picture column holds the raw image bytes. The cast expects a byte array and
            ' raises an error for any other stored type.
            Dim recipePic As Byte() = CType(RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_PIC"), Byte())
            ' The stream wraps the byte array without copying it. It is left open because an image
            ' loaded from a stream needs that stream for as long as the image is in use.
            Dim ms As New MemoryStream(recipePic)
            With RecipePic_PictureBox_View
                ' FromStream decodes whatever image format the bytes contain. Bytes that are not a
                ' readable image raise an error, which is reported by the handler below.
                .Image = System.Drawing.Image.FromStream(ms)
                ' Stretching scales the stored picture to the box's size. It does not keep the
                ' image's aspect ratio.
                .SizeMode = PictureBoxSizeMode.StretchImage
            End With

        End If

' The normal path and the error path both leave through this label. This gives the method a single
' exit point.
ExitSub:
        Exit Sub

' The message box shows only the error's description text. Resume then clears the error and leaves
' through ExitSub, so any controls already filled keep their values.
ErrHandler:
        MsgBox(Err.Description)
        Resume ExitSub:

    End Sub

End Class
