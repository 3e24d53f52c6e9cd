''' <summary>
''' Rewrites strQty in place from a fraction string to its decimal text: a caller sets strQty, calls
''' qtyMeasurement and reads the result. Unlisted input comes back unchanged.
''' </summary>
Public Class MeasurementConv_FractionToDecimal
    Public strQty As String
    Public selectInput As String

    Function qtyMeasurement() As String
        ' selectInput keeps the original text, since a matching case overwrites strQty.
        selectInput = strQty

        Select Case selectInput
            Case "1/4"
                strQty = 0.25
            Case "1/2"
                strQty = 0.5
            Case "3/4"
                strQty = 0.75
            Case "1/3"
                ' Thirds are cut to two places, so 2/3 gives 0.66.
                strQty = 0.33
            Case "2/3"
                strQty = 0.66
            Case "1/5"
                strQty = 0.2
            Case "2/5"
                strQty = 0.4
            Case "3/5"
                strQty = 0.6
            Case "4/5"
                strQty = 0.8
            Case "1/8"
                strQty = 0.125
            Case "3/8"
                strQty = 0.375
            Case "5/8"
                strQty = 0.625
            Case "7/8"
                strQty = 0.875
            ' Matching is exact text, so "2/4" or " 1/2" passes through.
            Case Else
                strQty = strQty
        End Select
        Return strQty
    End Function

End Class
