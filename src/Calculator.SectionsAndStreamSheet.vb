Imports System.Math

Partial Module Calculator

    ''' <summary>
    ''' Resets all outputs, then fills them from the Dimension fields according to sectionType. A
    ''' value not covered by any case leaves every output at 0. Note that VB applies ^ before unary
    ''' minus, so X - -Y ^ 2 means X + Y². Double arithmetic gives NaN or Infinity instead of
    ''' raising, so a negative Sqrt or Log argument does not reach L0. Every path except the case 0
    ''' warning finishes at L0.
    ''' </summary>
    Public Sub CalculateSection(ByVal sectionType As Integer)
        On Error GoTo L0
        Dim areaTerm As Double
        Dim coefficients(1, 1) As Double
        ' Clears the results first so values from an earlier call never leak into a case that sets
        ' fewer outputs.
        ResultPrimary = 0.0#
        ResultSecondary = 0.0#
        ResultTertiary = 0.0#
        ResultLabel = String.Empty
        SymbolOne = " "
        SymbolTwo = " "
        With WindowsApplication4.MainForm.DefInstance
            Select Case sectionType
                Case 0
                    ' Case 0 needs DimensionA to be at least DimensionB. Otherwise it shows the
                    ' warning and exits with all results at zero, skipping the closing call at L0.
                    ' Example: A = 5, B = 3 gives ElasticModulus × 16.
                    If DimensionB > DimensionA Then
                        MsgBox("Water Elevation (B) higher than Intake Height (D)!", vbExclamation + vbOKOnly, CStr(ItemText1 + ": Warning!"))
                        Exit Sub
                    End If
                    ResultLabel = "Øc = Π ( h - d / 2 )^2  +  Π ( H - d / 2 )^2"
                    ResultPrimary = ElasticModulus * (DimensionA ^ 2 - DimensionB ^ 2)
                Case 1
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]"
                    ' Evaluates to ElasticModulus / 12 × C × (2B² + A²). Example: A = 2, B = 3, C
                    ' = 4 gives ElasticModulus × 4 × 22 / 12 ≈ 7.33 × ElasticModulus.
                    ResultPrimary = ElasticModulus / 12.0# * DimensionC * (2.0# * DimensionB ^ 2 - -DimensionA ^ 2)
                Case 2
                    ResultLabel = "Øc = Π ( h - d / 2 )^2  +  Π ( H - d / 2 )^2" : SymbolOne = "Pc = Π * h"
                    ResultPrimary = ElasticModulus * DimensionA ^ 2
                    ' Example: A = 2 gives 4 × ElasticModulus for both the primary and the
                    ' secondary value.
                    ResultSecondary = 2 * ElasticModulus * DimensionA
                Case 3
                    ResultLabel = "Øc = π h ^2 / 2  (R/h - 1)" : SymbolOne = "Pc = π R (R/h - 1)" : SymbolTwo = "Rc = 1 - Sin x x / π"
                    ResultPrimary = DimensionA * DimensionB
                    ResultSecondary = DimensionA * DimensionB ^ 2 / 2
                    ' Sin from System.Math takes radians, so DimensionA is read as an angle here.
                    ' Example: A = 2, B = 1 gives 2, then 1, then 0.5 × (2 − 0.909) ≈ 0.545.
                    ResultTertiary = DimensionB ^ 2 / 2 * (DimensionA - Sin(DimensionA))
                Case 4
                    ResultLabel = "Øc = ½ Π ( h')^2 h" : SymbolOne = "Pc = Π r (r - h)"
                    ' 1 / 3 uses floating-point division (the / operator) and is not truncated to
                    ' 0.
                    ResultPrimary = 1 / 3 * ElasticModulus * DimensionA ^ 2 * DimensionB
                    ' Evaluates to ElasticModulus × A × (A + √(B² + A²)). Example: A = 3, B = 4
                    ' gives a root of 5, a secondary of 24 × ElasticModulus and a primary of 12 ×
                    ' ElasticModulus.
                    ResultSecondary = ElasticModulus * DimensionA * (DimensionA - -Sqrt(DimensionB ^ 2 - -DimensionA ^ 2))
                Case 5
                    ResultLabel = "Vc = L / 12 (d1+3d2) h^2"
                    ' The unary minus binds to DimensionB alone, so the term becomes +B·A. The
                    ' result is ElasticModulus / 12 × C × (B² + B·A + A²). Example: A = 1, B = 2,
                    ' C = 12 gives 7 × ElasticModulus.
                    ResultPrimary = ElasticModulus / 12.0# * DimensionC * (DimensionB ^ 2 - -DimensionB * DimensionA - -DimensionA ^ 2)
                Case 6
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = DimensionA * DimensionB * DimensionC
                    ' Box-style product and twice the sum of pairwise products. Example: 2, 3, 4
                    ' gives 24 and 2 × (6 + 12 + 8) = 52.
                    ResultSecondary = 2 * (DimensionA * DimensionB + DimensionB * DimensionC + DimensionC * DimensionA)
                Case 7
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Ac =  2 Π r ^2" : SymbolTwo = "Pc = Π r (r - h)"
                    ResultPrimary = ElasticModulus * DimensionA ^ 2 * DimensionB
                    ResultSecondary = 2 * ElasticModulus * DimensionA * DimensionB
                    ' Tertiary equals 2·ElasticModulus·A² plus the secondary value. Example: A =
                    ' 1, B = 2 gives 2, 4 and 6 times ElasticModulus.
                    ResultTertiary = 2 * ElasticModulus * DimensionA ^ 2 + 2 * ElasticModulus * DimensionA * DimensionB
                Case 8
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ' The primary value uses only DimensionE and DimensionB. DimensionA, C and D
                    ' feed only the secondary.
                    ResultPrimary = ElasticModulus / 4 * (DimensionE) ^ 2 * DimensionB
                    ' Evaluates to ElasticModulus × A × (C + D + A + √(A² + (C − D)² / 4)).
                    ' Example: A = 3, C = 10, D = 2 gives √(9 + 16) = 5, a sum of 20 and 60 ×
                    ' ElasticModulus.
                    ResultSecondary = ElasticModulus * (DimensionA) * (DimensionC - -DimensionD - -DimensionA - -Sqrt(DimensionA ^ 2 - -(DimensionC - DimensionD) ^ 2 / 4))
                Case 9
                    ResultLabel = "Vc = L √ 3 / 4 h^2" : SymbolOne = "Pc = L √ 3" : SymbolTwo = "Rc = √ 3 / 6 h"
                    ' Cases such as this one scale fixed multipliers by powers of DimensionA
                    ' alone. CDbl on a Double field changes nothing. Example: A = 2 gives 10.3924,
                    ' 2 and 1.732.
                    ResultPrimary = 2.5981 * CDbl(DimensionA) ^ 2
                    ResultSecondary = 1 * CDbl(DimensionA)
                    ResultTertiary = 0.866 * CDbl(DimensionA)
                Case 10
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]"
                    ' Evaluates to ElasticModulus / 4 × C × (A² − B²). It is negative when B
                    ' exceeds A, and unlike case 0 nothing checks for that.
                    ResultPrimary = ElasticModulus / 4.0# * DimensionC * (DimensionA ^ 2 - DimensionB ^ 2)
                Case 11
                    ResultLabel = "Øc = 12r(1-Sinb)Cos^2b / (2b - Sin(2b))^2"
                    ResultPrimary = 7.6942088 * CDbl(DimensionA) ^ 2
                Case 12
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = 7.6631189 * CDbl(DimensionA) ^ 3
                    ResultSecondary = 20.64572 * CDbl(DimensionA) ^ 2
                Case 13
                    ResultLabel = "Øc = 18 r (1-Sinr)Cos^2r / (2r - Sin(2r))^2" : SymbolOne = "Pc = L √ 3" : SymbolTwo = "Rc = √ 3 / 6 h"
                    ResultPrimary = 11.1962 * CDbl(DimensionA) ^ 2
                    ResultSecondary = 1.866 * CDbl(DimensionA)
                    ResultTertiary = 1.9318 * CDbl(DimensionA)
                Case 14
                    ResultLabel = "Vc = L (d h)"
                    ResultPrimary = ElasticModulus * (DimensionA * DimensionB)
                Case 15
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = 2.1817 * CDbl(DimensionA) ^ 3
                    ResultSecondary = 8.6603 * CDbl(DimensionA) ^ 2
                Case 16
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]"
                    ResultPrimary = 4 / 3 * ElasticModulus * (CDbl(DimensionA) * CDbl(DimensionB) ^ 2)
                Case 17
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = 4 / 3 * ElasticModulus * (CDbl(DimensionA) ^ 2 * CDbl(DimensionB))
                    ' Log is the natural logarithm. C must lie strictly between −1 and 1 for a
                    ' finite real result. C = 0 turns B² / C × Log(1) into Infinity × 0, which
                    ' gives NaN.
                    ResultSecondary = 2 * ElasticModulus * CDbl(DimensionA) ^ 2 + ElasticModulus * (CDbl(DimensionB) ^ 2 / DimensionC) * Log((1 + DimensionC) / (1 - DimensionC))
                Case 18
                    ResultLabel = "Øc = 3√ 3 h^3 / 4√ 2" : SymbolOne = "Pc = L √ 3" : SymbolTwo = "Rc = √ 3 / 6 h"
                    ResultPrimary = 0.433 * CDbl(DimensionA) ^ 2
                    ResultSecondary = 0.5774 * CDbl(DimensionA)
                    ResultTertiary = 0.2887 * CDbl(DimensionA)
                Case 19
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = 2.1817 * CDbl(DimensionA) ^ 3
                    ResultSecondary = 8.6603 * CDbl(DimensionA) ^ 2
                Case 20
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = 0.4714 * CDbl(DimensionA) ^ 3
                    ResultSecondary = 3.4641 * CDbl(DimensionA) ^ 2
                Case 21
                    ResultLabel = "Øc = 2(1+√ 2)h^2" : SymbolOne = "Pc = L √ 3" : SymbolTwo = "Rc = √ 3 / 6 h"
                    ResultPrimary = 4.8284 * CDbl(DimensionA) ^ 2
                    ResultSecondary = 1.3065 * CDbl(DimensionA)
                    ResultTertiary = 1.2071 * CDbl(DimensionA)
                Case 22
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]"
                    ResultPrimary = DimensionA * DimensionB * DimensionC
                Case 23
                    ResultLabel = "Øc = Π ( h - d / 2 )^2  +  Π ( H - d / 2 )^2"
                    ResultPrimary = DimensionA * DimensionB
                Case 24
                    ResultLabel = "Øc = Π ( h - d / 2 )^2  +  Π ( H - d / 2 )^2"
                    ResultPrimary = 2 / 3 * DimensionA * DimensionB
                Case 25
                    ResultLabel = "Øc = 3√ 5/2 h^2(2√ 5-3)^3/2 / (√ 5-1)" : SymbolOne = "Pc = L √ 3" : SymbolTwo = "Rc = √ 3 / 6 h"
                    ResultPrimary = 1.7205 * CDbl(DimensionA) ^ 2
                    ResultSecondary = 0.8507 * CDbl(DimensionA)
                    ResultTertiary = 0.6882 * CDbl(DimensionA)
                Case 26
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]"
                    ResultPrimary = 1.0# / 3.0# * DimensionA * DimensionB * DimensionC
                Case 27
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]"
                    ' Evaluates to C / 3 × (A·B + D·E + √(A·B·D·E)). Example: A = B = 2, D = E =
                    ' 1, C = 3 gives 1 × (4 + 1 + 2) = 7.
                    ResultPrimary = DimensionC / 3 * (DimensionA * DimensionB - -DimensionD * DimensionE - -Sqrt(DimensionA * DimensionB * DimensionD * DimensionE))
                Case 28
                    ResultLabel = "Øc = Π ( h - d / 2 )^2  +  Π ( H - d / 2 )^2" : SymbolOne = "Pc = 2L (d + D)"
                    ResultPrimary = DimensionA * DimensionB
                    ' Example: A = 3, B = 4 gives a primary of 12 and a secondary of 2 × 7 = 14.
                    ResultSecondary = 2 * (DimensionA - -DimensionB)
                Case 29
                    ResultLabel = "Øc = Π ( h - d / 2 )^2  +  Π ( H - d / 2 )^2"
                    ResultPrimary = 0.5 * DimensionA * DimensionB
                Case 30
                    ResultLabel = "Øc = 1/2 h^2" : SymbolOne = "Pc = L √ 3" : SymbolTwo = "Rc = √ 3 / 6 h"
                    ResultPrimary = 1 * CDbl(DimensionA) ^ 2
                    ResultSecondary = 0.7071 * CDbl(DimensionA)
                    ResultTertiary = 0.5 * CDbl(DimensionA)
                Case 31
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Ac, Pc = 4 L h^2"
                    ResultPrimary = 4 / 3 * ElasticModulus * DimensionA ^ 3
                    ResultSecondary = 4 * ElasticModulus * DimensionA ^ 2
                Case 32
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Ac, Pc = 4 L h^2"
                    ' Evaluates to ElasticModulus / 6 × C × (3A² + 3B + C²), where DimensionB
                    ' enters unsquared.
                    ResultPrimary = ElasticModulus / 6 * DimensionC * (3 * DimensionA ^ 2 - -3 * DimensionB - -DimensionC ^ 2)
                    ' Evaluates to ElasticModulus × (2·D·C + A² + B²).
                    ResultSecondary = ElasticModulus * (2 * DimensionD * DimensionC - -DimensionA ^ 2 - -DimensionB ^ 2)
                Case 33
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]"
                    ResultPrimary = ElasticModulus / 6 * DimensionC * (0.75 * DimensionA ^ 2 - -DimensionC ^ 2)
                Case 34
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = 2 / 3 * ElasticModulus * DimensionA ^ 2 * DimensionB
                    ' The root is real only while B ≤ 2A. Example: A = 5, B = 6 gives √(25 − 9) =
                    ' 4, so the secondary is 2 × 5 × 10 = 100 × ElasticModulus and the primary is
                    ' 2 / 3 × 25 × 6 = 100 × ElasticModulus.
                    ResultSecondary = 2 * ElasticModulus * DimensionA * (DimensionB - -Sqrt(DimensionA ^ 2 - DimensionB ^ 2 / 4))
                Case 35
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = ElasticModulus ^ 2 / 4 * DimensionA ^ 2 * DimensionB
                    ResultSecondary = ElasticModulus ^ 2 * (DimensionA) * DimensionB
                Case 36
                    ResultLabel = "Øc = Π ( h - d / 2 )^2  +  Π ( H - d / 2 )^2"
                    ' Half the sum of A and B times C. Example: A = 2, B = 4, C = 3 gives 9.
                    ResultPrimary = 0.5 * (DimensionA - -DimensionB) * DimensionC
                Case 37
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]"
                    ResultPrimary = 0.5 * DimensionA * DimensionB * DimensionC
                Case 38
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = 0.1179 * CDbl(DimensionA) ^ 3
                    ResultSecondary = 1.7321 * CDbl(DimensionA) ^ 2
                Case 39
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = 2 / 3 * CDbl(DimensionB) * CDbl(DimensionA) ^ 2
                    areaTerm = 2 * CDbl(DimensionA) * CDbl(DimensionB)
                    ' Example: A = 3, B = 4 gives areaTerm 24, a root of 5 and a secondary of 24 +
                    ' 4.5 × ElasticModulus + 7.5 × ElasticModulus. The primary is 24.
                    ResultSecondary = areaTerm + ElasticModulus / 2 * CDbl(DimensionA) ^ 2 + ElasticModulus / 2 * CDbl(DimensionA) * Sqrt(CDbl(DimensionB) ^ 2 + CDbl(DimensionA) ^ 2)
                Case 40
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = 0.1179 * CDbl(DimensionA) ^ 3
                    ResultSecondary = 1.7321 * CDbl(DimensionA) ^ 2
                Case 41
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = 1 * CDbl(DimensionA) ^ 3
                    ResultSecondary = 6 * CDbl(DimensionA) ^ 2
                Case 42
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = 0.4714 * CDbl(DimensionA) ^ 3
                    ResultSecondary = 3.4641 * CDbl(DimensionA) ^ 2
                Case 43
                    ResultLabel = "Vc = L / 6 [ (d1+d2)*( h1 + h2 )  +  (2 d2 + d1)*( 2 h2 + h1 ) ]" : SymbolOne = "Pc = Π r (r - h)"
                    ResultPrimary = 7.6631 * CDbl(DimensionA) ^ 3
                    ResultSecondary = 20.6458 * CDbl(DimensionA) ^ 2
            End Select
        End With
' Both normal completion and any trapped error end here, so ApplicationHelper.ReportError() runs after
' every call except the case 0 warning exit.
L0:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' Sizes the stream grid, writes its header row on first use, then records one F-stream entry.
    ''' The stream's product goes into the grid and is added to a running total in _Text5_5, which
    ''' is copied into FStreamValues. There is no error handler, so non-numeric text in the input
    ''' boxes raises an exception to the caller. AppendPStreamColumn relies on the columns and
    ''' headers set up here.
    ''' </summary>
    Public Sub AppendFStreamColumn()
        Dim columnIndex, rowIndex, streamIndex As Integer
        With WindowsApplication4.MainForm.DefInstance
            ' Column 0 holds names, so the width is fstreams + pstreams + 1. Example: 2 F streams
            ' and 3 P streams give 6 columns.
            columnIndex = CInt(.fstreams.Text) + CInt(.pstreams.Text) + 1
            .GetForm_Grid().ColumnCount = columnIndex
            .GetForm_Grid().RowCount = 1000 + RecordIndex
            FirstTableColumns = CShort(CInt(.fstreams.Text) + CInt(.pstreams.Text) + 1)
            If HeadersWritten = 0 Then
                For CalcMode = 1 To CShort(CInt(.fstreams.Text))
                    ' F headers go in columns 1 through fstreams, each the resource prefix plus
                    ' the stream number, and each column is widened by 50.
                    .GetForm_Grid().Item(CalcMode, 0).Value = ResourceStrings.cpn(133307034) & CStr(CalcMode)
                    .GetForm_Grid().Columns(CalcMode).Width = .GetForm_Grid().Columns(CalcMode).Width + 50
                Next
                For streamIndex = 1 To CInt(.pstreams.Text)
                    ' P headers follow the F columns. With fstreams = 2, P stream 1 lands in
                    ' column 3.
                    columnIndex = CInt(.fstreams.Text) + streamIndex
                    .GetForm_Grid().Item(columnIndex, 0).Value = ResourceStrings.cpn(133307017) & CStr(streamIndex)
                    .GetForm_Grid().Columns(columnIndex).Width = .GetForm_Grid().Columns(columnIndex).Width + 50
                Next
                HeadersWritten = 1
            End If
            rowIndex = RecordIndex - 1
            .GetForm_Grid().Item(0, rowIndex).Value = .com_name.Text
            NameColumn = CShort(RecordIndex - 1)
            columnIndex = CInt(.nstream.Text)
            .GetForm_Grid().Item(columnIndex, rowIndex).Value = CDbl(._Text5_1.Text) * CDbl(._Text5_2.Text) * CDbl(.Temp_change.Text)
            ' Subtracting the negated cell value adds the new product to the running total.
            ' Example: a total of 10 plus 2 × 3 × 4 = 24 gives 34.
            ._Text5_5.Text = CStr(CDbl(._Text5_5.Text) - CDbl(-.GetForm_Grid().Item(columnIndex, rowIndex).Value))
            ' nstream is parsed with CDbl and then CInt, which rounds to the nearest even integer
            ' at .5, so "2.5" becomes 2.
            FStreamValues(1, CInt(CDbl(.nstream.Text))) = CDbl(._Text5_5.Text)
        End With
    End Sub

    ''' <summary>
    ''' Records one P-stream entry in row CurrentColumnIndex. Its value goes in column fstreams +
    ''' nstream, which matches the P headers from AppendFStreamColumn; for example, fstreams 2 and
    ''' nstream 1 give column 3. It keeps a running total in _Text5_6, copies that into
    ''' PStreamValues and counts the call in EntryCount. The grid must already be sized by
    ''' AppendFStreamColumn.
    ''' </summary>
    Public Sub AppendPStreamColumn()
        Dim columnIndex As Integer
        With WindowsApplication4.MainForm.DefInstance
            .GetForm_Grid().Item(0, CurrentColumnIndex).Value = .com_name.Text
            columnIndex = CInt(.fstreams.Text) + CInt(.nstream.Text)
            .GetForm_Grid().Item(columnIndex, CurrentColumnIndex).Value = CDbl(._Text5_1.Text) * CDbl(._Text5_2.Text) * CDbl(.Temp_change.Text)
            ' Same add-by-double-negation as the F-stream total, applied to _Text5_6.
            ._Text5_6.Text = CStr(CDbl(._Text5_6.Text) - CDbl(-.GetForm_Grid().Item(columnIndex, CurrentColumnIndex).Value))
            PStreamValues(1, CInt(CDbl(.nstream.Text))) = CDbl(._Text5_6.Text)
            EntryCount = CShort(EntryCount + 1)
        End With
    End Sub

    ''' <summary>
    ''' Writes six labelled rows starting at EnteredRows + 3: the F values, the F total, the P
    ''' values, the P total, the value of _Text5_7, and the balance. All values go in as strings
    ''' produced by Format with NumberFormat.
    ''' </summary>
    Public Sub WriteSummaryRows()
        Dim summaryWritten As Boolean
        Dim fTotal, pTotal As Double
        Dim streamIndex, columnIndex, rowIndex As Integer
        With WindowsApplication4.MainForm.DefInstance
            rowIndex = EnteredRows + 3
            .GetForm_Grid().Item(0, rowIndex).Value = ResourceStrings.cpn(133307059)
            For streamIndex = 1 To CInt(CDbl(.fstreams.Text))
                fTotal = FStreamValues(1, streamIndex) + fTotal
                .GetForm_Grid().Item(streamIndex, rowIndex).Value = Format(FStreamValues(1, streamIndex), NumberFormat)
            Next
            rowIndex = EnteredRows + 4
            .GetForm_Grid().Item(0, rowIndex).Value = ResourceStrings.cpn(133307041)
            .GetForm_Grid().Item(1, rowIndex).Value = Format(fTotal, NumberFormat)
            rowIndex = EnteredRows + 5
            .GetForm_Grid().Item(0, rowIndex).Value = ResourceStrings.cpn(133307086)
            For streamIndex = 1 To CInt(.pstreams.Text)
                ' pTotal's values go in the P columns starting after the F columns.
                pTotal = PStreamValues(1, streamIndex) + pTotal
                columnIndex = CInt(.fstreams.Text) + streamIndex
                .GetForm_Grid().Item(columnIndex, rowIndex).Value = Format(PStreamValues(1, streamIndex), NumberFormat)
            Next
            rowIndex = EnteredRows + 6
            .GetForm_Grid().Item(0, rowIndex).Value = ResourceStrings.cpn(133307133)
            .GetForm_Grid().Item(1, rowIndex).Value = Format(pTotal, NumberFormat)
            rowIndex = EnteredRows + 7
            .GetForm_Grid().Item(0, rowIndex).Value = ResourceStrings.cpn(133307114)
            .GetForm_Grid().Item(1, rowIndex).Value = Format(CDbl(._Text5_7.Text), NumberFormat)
            rowIndex = EnteredRows + 8
            .GetForm_Grid().Item(0, rowIndex).Value = ResourceStrings.cpn(133306649)
            ' Balance is pTotal − fTotal − _Text5_7. Example: 100 − 60 − 15 gives 25.
            .GetForm_Grid().Item(1, rowIndex).Value = Format(pTotal - fTotal - CDbl(._Text5_7.Text), NumberFormat)
            summaryWritten = True
        End With
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' Asks for a target file and writes the grid chosen by DecimalPlaces, one row per line. Each
    ''' cell is padded with spaces to at least 20 characters and followed by the separator from
    ''' resources. Cancelling the dialog exits before anything is opened. All errors land at L0,
    ''' where the error number picks the message.
    ''' </summary>
    Public Sub ExportGridToFile()
        Dim line As String = String.Empty
        On Error GoTo L0
        Dim fileNumber, columnIndex As Integer
        Dim padIndex As Short
        Dim padCount, cellText As Object
        Dim textLength As Short
        Dim cellValue As Object
        With WindowsApplication4.MainForm.DefInstance
            ' A fixed file number of 1 is used. If that number is already open, FileOpen raises an
            ' error that is reported through L0.
            fileNumber = 1
            .GetSaveFileDialog1().Filter = ResourceStrings.cpn(133306630)
            If .GetSaveFileDialog1().ShowDialog() <> DialogResult.OK Then Exit Sub
            Select Case DecimalPlaces
                Case 1
                    FileOpen(fileNumber, .GetSaveFileDialog1().FileName, OpenMode.Output)
                    ' Rows run from 0 through FirstTableRows inclusive, and columns from 0 to
                    ' FirstTableColumns − 1.
                    For CalcMode = 0 To FirstTableRows
                        For columnIndex = 0 To FirstTableColumns - 1
                            textLength = CShort(Len(CStr(.GetForm_Grid().Item(columnIndex, CalcMode).Value)))
                            cellText = CStr(.GetForm_Grid().Item(columnIndex, CalcMode).Value)
                            ' Padding only lengthens a cell; longer text is kept whole. Example:
                            ' "abc" gets 17 spaces and becomes 20 characters.
                            If textLength < 20 Then
                                padCount = 20 - textLength
                                For padIndex = 1 To CShort(padCount)
                                    cellText = cellText + " "
                                Next
                            End If
                            line = line + cellText + ResourceStrings.cpn(133306664)
                        Next
                        ' VB's WriteLine writes the string enclosed in double quotes, so each row
                        ' appears quoted in the file. The buffer is then cleared for the next row.
                        WriteLine(fileNumber, line)
                        line = String.Empty
                    Next
                    FileClose(fileNumber)
                Case 2
                    FileOpen(fileNumber, .GetSaveFileDialog1().FileName, OpenMode.Output)
                    ' Same layout as case 1, using SecondTableRows and SecondTableColumns on the
                    ' second grid.
                    For CalcMode = 0 To SecondTableRows
                        For columnIndex = 0 To SecondTableColumns - 1
                            textLength = CShort(Len(CStr(.GetDataGrid().Item(columnIndex, CalcMode).Value)))
                            cellValue = CStr(.GetDataGrid().Item(columnIndex, CalcMode).Value)
                            If textLength < 20 Then
                                padCount = 20 - textLength
                                For padIndex = 1 To CShort(padCount)
                                    cellValue = cellValue + " "
                                Next
                            End If
                            line = line + cellValue + ResourceStrings.cpn(133306664)
                        Next
                        WriteLine(fileNumber, line)
                        line = String.Empty
                    Next
                    FileClose(fileNumber)
                Case 3
                    FileOpen(fileNumber, .GetSaveFileDialog1().FileName, OpenMode.Output)
                    ' Same layout again, using ThirdTableRows and ThirdTableColumns on the third grid.
                    For CalcMode = 0 To ThirdTableRows
                        For columnIndex = 0 To ThirdTableColumns - 1
                            textLength = CShort(Len(CStr(.Getm_dgv_MB().Item(columnIndex, CalcMode).Value)))
                            cellValue = CStr(.Getm_dgv_MB().Item(columnIndex, CalcMode).Value)
                            If textLength < 20 Then
                                padCount = 20 - textLength
                                For padIndex = 1 To CShort(padCount)
                                    cellValue = cellValue + " "
                                Next
                            End If
                            line = line + cellValue + ResourceStrings.cpn(133306664)
                        Next
                        WriteLine(fileNumber, line)
                        line = String.Empty
                    Next
                    FileClose(fileNumber)
            End Select
        End With
' The normal path also falls through to this label with Err.Number 0, which matches Case Else and
' does nothing.
L0:
        ' A failed export may have left file 1 open; closing it lets the next attempt open it.
        FileClose(fileNumber)
        ' Error 53 and error 75 each get their own message. Every other number from 1 to 423 gets
        ' a general message. Error 32755 and anything else end without a message.
        Select Case Err.Number
            Case 53
                MsgBox(ResourceStrings.cpn(133306718), MsgBoxStyle.Exclamation)
                Exit Sub
            Case 1 To 52, 54 To 74, 76 To 423
                MsgBox(ResourceStrings.cpn(133306742), MsgBoxStyle.Exclamation)
                Exit Sub
            Case 75
                MsgBox(ResourceStrings.cpn(133306785), MsgBoxStyle.Exclamation)
                Exit Sub
            Case 32755
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Walks rows 1 through compn of the second grid. Column 1 is read as the divisor and column 2
    ''' as the value, and each row's ratio goes in column 3. Running sums go in row compn + 2.
    ''' Columns 4 and 5 take the value divided by the running ratio so far, not by the final total.
    ''' </summary>
    Public Sub RecalculateGridTotals()
        Dim cumulativeShare, cumulativePercent As Double
        On Error GoTo L0
        Dim share As Double
        Dim rowIndex As Integer
        Dim percent As Double
        Dim totalsRow As Integer
        With WindowsApplication4.MainForm.DefInstance.GetDataGrid()
            ' Example with rows (col1, col2) of (2, 4) and (4, 4). Row 1 gets ratio 2, percent 200
            ' and share 2. Row 2 gets ratio 1, cumulative ratio 3, percent about 133.3 and share
            ' about 1.33.
            For rowIndex = 1 To CInt(WindowsApplication4.MainForm.DefInstance.compn.Text)
                ' An empty cell converts to 0, so a zero divisor yields Infinity or NaN rather
                ' than an error. A non-numeric cell raises an error that jumps to L0 and leaves
                ' the remaining rows unchanged.
                CurrentValue = CDbl(.Item(2, rowIndex).Value)
                PartialValue = CDbl(.Item(1, rowIndex).Value)
                .Item(3, rowIndex).Value = CStr(CurrentValue / PartialValue)
                ' The totals row sits two rows below the last data row. It is recomputed before
                ' each write but always has the same value.
                totalsRow = CInt(WindowsApplication4.MainForm.DefInstance.compn.Text) + 2
                CumulativeRatio += CurrentValue / PartialValue
                .Item(3, totalsRow).Value = CStr(CumulativeRatio)
                totalsRow = CInt(CDbl(WindowsApplication4.MainForm.DefInstance.compn.Text) + 2)
                CumulativeValue += CurrentValue
                .Item(2, totalsRow).Value = CStr(CumulativeValue)
                totalsRow = CInt(WindowsApplication4.MainForm.DefInstance.compn.Text) + 2
                SubtotalP += PartialValue
                .Item(1, totalsRow).Value = CStr(SubtotalP)
                percent = CurrentValue / CumulativeRatio * 100
                .Item(4, rowIndex).Value = percent
                share = CurrentValue / CumulativeRatio
                .Item(5, rowIndex).Value = share
                totalsRow = CInt(WindowsApplication4.MainForm.DefInstance.compn.Text) + 2
                ' cumulativePercent and cumulativeShare are locals starting at 0 on each call,
                ' unlike the three module-level sums above.
                cumulativePercent += percent
                .Item(4, totalsRow).Value = cumulativePercent
                totalsRow = CInt(WindowsApplication4.MainForm.DefInstance.compn.Text) + 2
                cumulativeShare += share
                .Item(5, totalsRow).Value = cumulativeShare
            Next
        End With
L0:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' Runs only ApplicationHelper.ReportError(), the same call that ends CalculateSection, WriteSummaryRows
    ''' and RecalculateGridTotals.
    ''' </summary>
    Public Sub ResetDisplay()
        On Error GoTo L0
L0:
        ApplicationHelper.ReportError()
    End Sub
End Module
