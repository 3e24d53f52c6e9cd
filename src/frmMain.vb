' Declares controls of the main form (eleven quantity combo boxes, fourteen numbered note text
' boxes and one rich text box) along with private per-form state fields.
Imports System.Data.SqlClient
Imports System.Drawing.Text
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind these combo boxes' events, and Friend makes them
    ''' reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents cboQty11 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty10 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty9 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty8 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty7 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty6 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty5 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtExtraNote22 As System.Windows.Forms.TextBox
    Friend WithEvents txtExtraNote21 As System.Windows.Forms.TextBox
    Friend WithEvents txtExtraNote20 As System.Windows.Forms.TextBox
    Friend WithEvents txtExtraNote19 As System.Windows.Forms.TextBox
    Friend WithEvents txtExtraNote18 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unlike the neighbouring TextBox fields, this RichTextBox can hold formatted text.
    ''' </summary>
    Friend WithEvents RtxtDirections_Entry As System.Windows.Forms.RichTextBox
    Friend WithEvents txtExtraNote17 As System.Windows.Forms.TextBox
    Friend WithEvents txtExtraNote16 As System.Windows.Forms.TextBox
    Friend WithEvents txtExtraNote15 As System.Windows.Forms.TextBox
    Friend WithEvents txtExtraNote14 As System.Windows.Forms.TextBox
    Friend WithEvents txtExtraNote13 As System.Windows.Forms.TextBox
    Friend WithEvents txtExtraNote12 As System.Windows.Forms.TextBox
    Friend WithEvents txtExtraNote10 As System.Windows.Forms.TextBox
    Friend WithEvents txtExtraNote9 As System.Windows.Forms.TextBox
    Friend WithEvents txtExtraNote8 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A bare Dim at class level is Private and starts at 0.
    ''' </summary>
    Dim intPage As Integer

    ''' <summary>
    ''' Starts as Nothing until an array is assigned.
    ''' </summary>
    Dim ByteArray As Byte()

    ''' <summary>
    ''' Starts as False, like editChange below.
    ''' </summary>
    Dim newRecSave As Boolean

    Dim editChange As Boolean

    ''' <summary>
    ''' This and the two String fields below start as Nothing, not as empty strings.
    ''' </summary>
    Dim recipetogoMsgBox As String

    Dim modRecipeCategory As String

    Dim modRecipeType As String
End Class
