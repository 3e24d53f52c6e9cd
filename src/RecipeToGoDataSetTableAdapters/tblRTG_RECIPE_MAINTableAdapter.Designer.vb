Option Strict Off
Option Explicit On

Namespace RecipeToGoDataSetTableAdapters
    
    Partial Public Class tblRTG_RECIPE_MAINTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal RECIPE_TITLE As String,  _
                    ByVal CATEGORY As String,  _
                    ByVal RECIPE_TYPE As String,  _
                    ByVal SERVES As Global.System.Nullable(Of Byte),  _
                    ByVal INGREDIENT_1 As String,  _
                    ByVal QTY_1 As String,  _
                    ByVal UOM1 As String,  _
                    ByVal EXTRA_NOTE1 As String,  _
                    ByVal INGREDIENT_2 As String,  _
                    ByVal QTY_2 As String,  _
                    ByVal UOM2 As String,  _
                    ByVal EXTRA_NOTE2 As String,  _
                    ByVal INGREDIENT_3 As String,  _
                    ByVal QTY_3 As String,  _
                    ByVal UOM3 As String,  _
                    ByVal EXTRA_NOTE3 As String,  _
                    ByVal INGREDIENT_4 As String,  _
                    ByVal QTY_4 As String,  _
                    ByVal UOM4 As String,  _
                    ByVal EXTRA_NOTE4 As String,  _
                    ByVal INGREDIENT_5 As String,  _
                    ByVal QTY_5 As String,  _
                    ByVal UOM5 As String,  _
                    ByVal EXTRA_NOTE5 As String,  _
                    ByVal INGREDIENT_6 As String,  _
                    ByVal QTY_6 As String,  _
                    ByVal UOM6 As String,  _
                    ByVal EXTRA_NOTE6 As String,  _
                    ByVal INGREDIENT_7 As String,  _
                    ByVal QTY_7 As String,  _
                    ByVal UOM7 As String,  _
                    ByVal EXTRA_NOTE7 As String,  _
                    ByVal INGREDIENT_8 As String,  _
                    ByVal QTY_8 As String,  _
                    ByVal UOM8 As String,  _
                    ByVal EXTRA_NOTE8 As String,  _
                    ByVal INGREDIENT_9 As String,  _
                    ByVal QTY_9 As String,  _
                    ByVal UOM9 As String,  _
                    ByVal EXTRA_NOTE9 As String,  _
                    ByVal INGREDIENT_10 As String,  _
                    ByVal QTY_10 As String,  _
                    ByVal UOM10 As String,  _
                    ByVal EXTRA_NOTE10 As String,  _
                    ByVal INGREDIENT_11 As String,  _
                    ByVal QTY_11 As String,  _
                    ByVal UOM11 As String,  _
                    ByVal EXTRA_NOTE11 As String,  _
                    ByVal INGREDIENT_12 As String,  _
                    ByVal QTY_12 As String,  _
                    ByVal UOM12 As String,  _
                    ByVal EXTRA_NOTE12 As String,  _
                    ByVal INGREDIENT_13 As String,  _
                    ByVal QTY_13 As String,  _
                    ByVal UOM13 As String,  _
                    ByVal EXTRA_NOTE13 As String,  _
                    ByVal INGREDIENT_14 As String,  _
                    ByVal QTY_14 As String,  _
                    ByVal UOM14 As String,  _
                    ByVal EXTRA_NOTE14 As String,  _
                    ByVal INGREDIENT_15 As String,  _
                    ByVal QTY_15 As String,  _
                    ByVal UOM15 As String,  _
                    ByVal EXTRA_NOTE15 As String,  _
                    ByVal INGREDIENT_16 As String,  _
                    ByVal QTY_16 As String,  _
                    ByVal UOM16 As String,  _
                    ByVal EXTRA_NOTE16 As String,  _
                    ByVal INGREDIENT_17 As String,  _
                    ByVal QTY_17 As String,  _
                    ByVal UOM17 As String,  _
                    ByVal EXTRA_NOTE17 As String,  _
                    ByVal INGREDIENT_18 As String,  _
                    ByVal QTY_18 As String,  _
                    ByVal UOM18 As String,  _
                    ByVal EXTRA_NOTE18 As String,  _
                    ByVal INGREDIENT_19 As String,  _
                    ByVal QTY_19 As String,  _
                    ByVal UOM19 As String,  _
                    ByVal EXTRA_NOTE19 As String,  _
                    ByVal INGREDIENT_20 As String,  _
                    ByVal QTY_20 As String,  _
                    ByVal UOM20 As String,  _
                    ByVal EXTRA_NOTE20 As String,  _
                    ByVal INGREDIENT_21 As String,  _
                    ByVal QTY_21 As String,  _
                    ByVal UOM21 As String,  _
                    ByVal EXTRA_NOTE21 As String,  _
                    ByVal INGREDIENT_22 As String,  _
                    ByVal QTY_22 As String,  _
                    ByVal UOM22 As String,  _
                    ByVal EXTRA_NOTE22 As String,  _
                    ByVal DIRECTION_STEPS As String,  _
                    ByVal NOTE As String,  _
                    ByVal EST_TIME As String,  _
                    ByVal FAVOURITE As Global.System.Nullable(Of Boolean),  _
                    ByVal REFERENCE As String,  _
                    ByVal RECIPE_PIC() As Byte) As Integer
            If (RECIPE_TITLE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(RECIPE_TITLE,String)
            End If
            If (CATEGORY Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CATEGORY,String)
            End If
            If (RECIPE_TYPE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(RECIPE_TYPE,String)
            End If
            If (SERVES.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(SERVES.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (INGREDIENT_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(INGREDIENT_1,String)
            End If
            If (QTY_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(QTY_1,String)
            End If
            If (UOM1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(UOM1,String)
            End If
            If (EXTRA_NOTE1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(EXTRA_NOTE1,String)
            End If
            If (INGREDIENT_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(INGREDIENT_2,String)
            End If
            If (QTY_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(QTY_2,String)
            End If
            If (UOM2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(UOM2,String)
            End If
            If (EXTRA_NOTE2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(EXTRA_NOTE2,String)
            End If
            If (INGREDIENT_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(INGREDIENT_3,String)
            End If
            If (QTY_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(QTY_3,String)
            End If
            If (UOM3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(UOM3,String)
            End If
            If (EXTRA_NOTE3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(EXTRA_NOTE3,String)
            End If
            If (INGREDIENT_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(INGREDIENT_4,String)
            End If
            If (QTY_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(QTY_4,String)
            End If
            If (UOM4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(UOM4,String)
            End If
            If (EXTRA_NOTE4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(EXTRA_NOTE4,String)
            End If
            If (INGREDIENT_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(INGREDIENT_5,String)
            End If
            If (QTY_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(QTY_5,String)
            End If
            If (UOM5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(UOM5,String)
            End If
            If (EXTRA_NOTE5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(EXTRA_NOTE5,String)
            End If
            If (INGREDIENT_6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(INGREDIENT_6,String)
            End If
            If (QTY_6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(QTY_6,String)
            End If
            If (UOM6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(UOM6,String)
            End If
            If (EXTRA_NOTE6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(EXTRA_NOTE6,String)
            End If
            If (INGREDIENT_7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(INGREDIENT_7,String)
            End If
            If (QTY_7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(QTY_7,String)
            End If
            If (UOM7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(UOM7,String)
            End If
            If (EXTRA_NOTE7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(EXTRA_NOTE7,String)
            End If
            If (INGREDIENT_8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(INGREDIENT_8,String)
            End If
            If (QTY_8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(QTY_8,String)
            End If
            If (UOM8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(UOM8,String)
            End If
            If (EXTRA_NOTE8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(EXTRA_NOTE8,String)
            End If
            If (INGREDIENT_9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(INGREDIENT_9,String)
            End If
            If (QTY_9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(QTY_9,String)
            End If
            If (UOM9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(UOM9,String)
            End If
            If (EXTRA_NOTE9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(EXTRA_NOTE9,String)
            End If
            If (INGREDIENT_10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(INGREDIENT_10,String)
            End If
            If (QTY_10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(QTY_10,String)
            End If
            If (UOM10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(UOM10,String)
            End If
            If (EXTRA_NOTE10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(EXTRA_NOTE10,String)
            End If
            If (INGREDIENT_11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(INGREDIENT_11,String)
            End If
            If (QTY_11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(QTY_11,String)
            End If
            If (UOM11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(UOM11,String)
            End If
            If (EXTRA_NOTE11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(EXTRA_NOTE11,String)
            End If
            If (INGREDIENT_12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(INGREDIENT_12,String)
            End If
            If (QTY_12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(QTY_12,String)
            End If
            If (UOM12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(UOM12,String)
            End If
            If (EXTRA_NOTE12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(EXTRA_NOTE12,String)
            End If
            If (INGREDIENT_13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(INGREDIENT_13,String)
            End If
            If (QTY_13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(QTY_13,String)
            End If
            If (UOM13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(UOM13,String)
            End If
            If (EXTRA_NOTE13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(EXTRA_NOTE13,String)
            End If
            If (INGREDIENT_14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(INGREDIENT_14,String)
            End If
            If (QTY_14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(QTY_14,String)
            End If
            If (UOM14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(UOM14,String)
            End If
            If (EXTRA_NOTE14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(EXTRA_NOTE14,String)
            End If
            If (INGREDIENT_15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(INGREDIENT_15,String)
            End If
            If (QTY_15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(QTY_15,String)
            End If
            If (UOM15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(UOM15,String)
            End If
            If (EXTRA_NOTE15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(EXTRA_NOTE15,String)
            End If
            If (INGREDIENT_16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(INGREDIENT_16,String)
            End If
            If (QTY_16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(QTY_16,String)
            End If
            If (UOM16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(UOM16,String)
            End If
            If (EXTRA_NOTE16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(EXTRA_NOTE16,String)
            End If
            If (INGREDIENT_17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(INGREDIENT_17,String)
            End If
            If (QTY_17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(QTY_17,String)
            End If
            If (UOM17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(UOM17,String)
            End If
            If (EXTRA_NOTE17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(EXTRA_NOTE17,String)
            End If
            If (INGREDIENT_18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(INGREDIENT_18,String)
            End If
            If (QTY_18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(QTY_18,String)
            End If
            If (UOM18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(UOM18,String)
            End If
            If (EXTRA_NOTE18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(EXTRA_NOTE18,String)
            End If
            If (INGREDIENT_19 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(INGREDIENT_19,String)
            End If
            If (QTY_19 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(QTY_19,String)
            End If
            If (UOM19 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(UOM19,String)
            End If
            If (EXTRA_NOTE19 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(EXTRA_NOTE19,String)
            End If
            If (INGREDIENT_20 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(INGREDIENT_20,String)
            End If
            If (QTY_20 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(QTY_20,String)
            End If
            If (UOM20 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(UOM20,String)
            End If
            If (EXTRA_NOTE20 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(EXTRA_NOTE20,String)
            End If
            If (INGREDIENT_21 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(INGREDIENT_21,String)
            End If
            If (QTY_21 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(QTY_21,String)
            End If
            If (UOM21 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(UOM21,String)
            End If
            If (EXTRA_NOTE21 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(EXTRA_NOTE21,String)
            End If
            If (INGREDIENT_22 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(INGREDIENT_22,String)
            End If
            If (QTY_22 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(QTY_22,String)
            End If
            If (UOM22 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(UOM22,String)
            End If
            If (EXTRA_NOTE22 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(EXTRA_NOTE22,String)
            End If
            If (DIRECTION_STEPS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(DIRECTION_STEPS,String)
            End If
            If (NOTE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(NOTE,String)
            End If
            If (EST_TIME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(EST_TIME,String)
            End If
            If (FAVOURITE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(FAVOURITE.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (REFERENCE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(REFERENCE,String)
            End If
            If (RECIPE_PIC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(RECIPE_PIC,Byte())
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
