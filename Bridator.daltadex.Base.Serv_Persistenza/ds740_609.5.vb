' Gives each column of a 740_609 row a typed property (Decimal, Long, String or Short) over the
' untyped DataRow indexer. Every getter reads the raw column object and hands it, with the column
' name, to a base-class GetField helper that produces the returned value. It writes the object
' back only when it no longer equals the stored one. Every setter reads the current object, lets
' SetField combine it with the new value, and assigns the result back. Numeric properties except
' the Short ones also have a read-only overload that takes a Boolean flag for the helper.
' P14Anni's setter accepts only a fixed set of values.
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.daltadex.Base.DefGenerics.GenericsDb
Imports Bridator.daltadex.Base.DefGenerics

Partial Public Class ds740_609
    Inherits DataSetBase

    Partial Public Class _740_609Row
        Inherits DataRowBase
        ''' <summary>
        ''' Each column has the same three-step shape: fetch the raw object, pass it to a
        ''' base-class helper together with the column name, then assign the local back to the
        ''' column (the getter only when it changed). The parameterless getter always passes
        ''' False as the third argument.
        ''' </summary>
        Public Property P7BCapRimb() As Decimal
            Get
                ' Indexing by the DataColumn object skips the name lookup. The column must belong
                ' to this row's table, or the DataRow indexer throws ArgumentException, so
                ' dt740_609 has to be the table that owns the row.
                Dim objVal = Me(Me.dt740_609.P7BCapRimbColumn)
                ' The helper gets the raw object and only the column's name, not the DataColumn.
                ' Whatever it returns is the property's result, and that result does not depend on
                ' whether the write-back below runs.
                Dim decTemp = Me.GetFieldDec(objVal, Me.dt740_609.P7BCapRimbColumn.ColumnName, False)
                ' The getter assigns the column only when objVal no longer matches it, so a
                ' plain read is no DataRow column assignment and raises no ColumnChanging or
                ' ColumnChanged. Handlers on those events run on a read only if GetFieldDec
                ' changed objVal.
                If Not Object.Equals(Me(Me.dt740_609.P7BCapRimbColumn), objVal) Then Me(Me.dt740_609.P7BCapRimbColumn) = objVal
                ' The result comes from the helper's computation, not from re-reading the column
                ' after the possible write-back.
                Return decTemp
            End Get
            Set(ByVal value As Decimal)
                ' The current object is fetched first so that SetField receives the column's
                ' previous content along with the new value.
                Dim objVal = Me(Me.dt740_609.P7BCapRimbColumn)
                ' The new value travels with its static type (Decimal here, Long, String or Short
                ' elsewhere), and the column name is passed as a string, just as in the getters.
                Me.SetField(objVal, value, Me.dt740_609.P7BCapRimbColumn.ColumnName)
                ' Unlike the getter, the setter always assigns, so every set is a DataRow column
                ' assignment that raises ColumnChanging and ColumnChanged. If the DataTable
                ' rejects the object (read-only column, type it cannot convert, constraint), the
                ' indexer throws there and the column keeps its old value.
                Me(Me.dt740_609.P7BCapRimbColumn) = objVal
            End Set
        End Property
        ''' <summary>
        ''' VB lets a property be overloaded by parameters, so P7BCapRimb and P7BCapRimb(flag) are
        ''' two members. The only difference from the parameterless getter is that the caller's flag
        ''' goes to GetFieldDec instead of False. P7BCapRimb(False) therefore takes exactly the same
        ''' path as P7BCapRimb. There is no setter with a flag.
        ''' </summary>
        Public ReadOnly Property P7BCapRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objVal = Me(Me.dt740_609.P7BCapRimbColumn)
                Dim decTemp = Me.GetFieldDec(objVal, Me.dt740_609.P7BCapRimbColumn.ColumnName, bolNegative)
                ' The flagged read also writes back when the helper altered objVal, so reading
                ' with either flag can modify the row and raise column events.
                If Not Object.Equals(Me(Me.dt740_609.P7BCapRimbColumn), objVal) Then Me(Me.dt740_609.P7BCapRimbColumn) = objVal
                Return decTemp
            End Get
        End Property
        ''' <summary>
        ''' Same Decimal shape as P7BCapRimb, on its own column. Its setter writes only
        ''' P7BCapNewMutuoColumn, so no other property of this row changes through it.
        ''' </summary>
        Public Property P7BCapNewMutuo() As Decimal
            Get
                Dim objVal = Me(Me.dt740_609.P7BCapNewMutuoColumn)
                Dim decTemp = Me.GetFieldDec(objVal, Me.dt740_609.P7BCapNewMutuoColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.P7BCapNewMutuoColumn), objVal) Then Me(Me.dt740_609.P7BCapNewMutuoColumn) = objVal
                Return decTemp
            End Get
            Set(ByVal value As Decimal)
                Dim objVal = Me(Me.dt740_609.P7BCapNewMutuoColumn)
                Me.SetField(objVal, value, Me.dt740_609.P7BCapNewMutuoColumn.ColumnName)
                Me(Me.dt740_609.P7BCapNewMutuoColumn) = objVal
            End Set
        End Property
        ''' <summary>
        ''' Read-only flagged counterpart of P7BCapNewMutuo. It passes bolNegative where the plain
        ''' getter passes False, and shares the same column and write-back rule.
        ''' </summary>
        Public ReadOnly Property P7BCapNewMutuo(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objVal = Me(Me.dt740_609.P7BCapNewMutuoColumn)
                Dim decTemp = Me.GetFieldDec(objVal, Me.dt740_609.P7BCapNewMutuoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.P7BCapNewMutuoColumn), objVal) Then Me(Me.dt740_609.P7BCapNewMutuoColumn) = objVal
                Return decTemp
            End Get
        End Property
        ''' <summary>
        ''' Decimal property over P7BIntColumn. Getter and setter follow the pattern described on
        ''' P7BCapRimb, with no checks of their own on the value.
        ''' </summary>
        Public Property P7BInt() As Decimal
            Get
                Dim objVal = Me(Me.dt740_609.P7BIntColumn)
                Dim decTemp = Me.GetFieldDec(objVal, Me.dt740_609.P7BIntColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.P7BIntColumn), objVal) Then Me(Me.dt740_609.P7BIntColumn) = objVal
                Return decTemp
            End Get
            Set(ByVal value As Decimal)
                Dim objVal = Me(Me.dt740_609.P7BIntColumn)
                Me.SetField(objVal, value, Me.dt740_609.P7BIntColumn.ColumnName)
                Me(Me.dt740_609.P7BIntColumn) = objVal
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of P7BIntColumn. The flag only changes the third argument of GetFieldDec.
        ''' </summary>
        Public ReadOnly Property P7BInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objVal = Me(Me.dt740_609.P7BIntColumn)
                Dim decTemp = Me.GetFieldDec(objVal, Me.dt740_609.P7BIntColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.P7BIntColumn), objVal) Then Me(Me.dt740_609.P7BIntColumn) = objVal
                Return decTemp
            End Get
        End Property
        ''' <summary>
        ''' Decimal property over P7BOnAccColumn. Because the type is Decimal, fractional amounts
        ''' survive the round trip through this property, unlike the Long properties further down.
        ''' </summary>
        Public Property P7BOnAcc() As Decimal
            Get
                Dim objVal = Me(Me.dt740_609.P7BOnAccColumn)
                Dim decTemp = Me.GetFieldDec(objVal, Me.dt740_609.P7BOnAccColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.P7BOnAccColumn), objVal) Then Me(Me.dt740_609.P7BOnAccColumn) = objVal
                Return decTemp
            End Get
            Set(ByVal value As Decimal)
                Dim objVal = Me(Me.dt740_609.P7BOnAccColumn)
                Me.SetField(objVal, value, Me.dt740_609.P7BOnAccColumn.ColumnName)
                Me(Me.dt740_609.P7BOnAccColumn) = objVal
            End Set
        End Property
        Public ReadOnly Property P7BOnAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objVal = Me(Me.dt740_609.P7BOnAccColumn)
                Dim decTemp = Me.GetFieldDec(objVal, Me.dt740_609.P7BOnAccColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.P7BOnAccColumn), objVal) Then Me(Me.dt740_609.P7BOnAccColumn) = objVal
                Return decTemp
            End Get
        End Property
        ''' <summary>
        ''' Last Decimal column of the row. The remaining numeric properties use Long or Short and
        ''' the GetFieldlong and GetFieldShort helpers.
        ''' </summary>
        Public Property P7BAli() As Decimal
            Get
                Dim objVal = Me(Me.dt740_609.P7BAliColumn)
                Dim decTemp = Me.GetFieldDec(objVal, Me.dt740_609.P7BAliColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.P7BAliColumn), objVal) Then Me(Me.dt740_609.P7BAliColumn) = objVal
                Return decTemp
            End Get
            Set(ByVal value As Decimal)
                Dim objVal = Me(Me.dt740_609.P7BAliColumn)
                Me.SetField(objVal, value, Me.dt740_609.P7BAliColumn.ColumnName)
                Me(Me.dt740_609.P7BAliColumn) = objVal
            End Set
        End Property
        ''' <summary>
        ''' Flagged Decimal read of P7BAliColumn, identical in shape to the other flagged Decimal
        ''' reads.
        ''' </summary>
        Public ReadOnly Property P7BAli(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objVal = Me(Me.dt740_609.P7BAliColumn)
                Dim decTemp = Me.GetFieldDec(objVal, Me.dt740_609.P7BAliColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.P7BAliColumn), objVal) Then Me(Me.dt740_609.P7BAliColumn) = objVal
                Return decTemp
            End Get
        End Property
        ''' <summary>
        ''' First Long property. It uses GetFieldlong instead of GetFieldDec, with the same three
        ''' arguments. A caller assigning a Decimal here under implicit conversion gets VB's CLng
        ''' rounding, half to even, so 2.5 is stored as 2 and 3.5 as 4.
        ''' </summary>
        Public Property P7BImpCalc() As Long
            Get
                Dim objVal = Me(Me.dt740_609.P7BImpCalcColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.P7BImpCalcColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.P7BImpCalcColumn), objVal) Then Me(Me.dt740_609.P7BImpCalcColumn) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.P7BImpCalcColumn)
                Me.SetField(objVal, value, Me.dt740_609.P7BImpCalcColumn.ColumnName)
                Me(Me.dt740_609.P7BImpCalcColumn) = objVal
            End Set
        End Property
        ''' <summary>
        ''' Flagged Long read. The pattern matches the Decimal overloads, but the result is a Long
        ''' from GetFieldlong.
        ''' </summary>
        Public ReadOnly Property P7BImpCalc(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.P7BImpCalcColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.P7BImpCalcColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.P7BImpCalcColumn), objVal) Then Me(Me.dt740_609.P7BImpCalcColumn) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' Long property over P7Detr_r2Column, with the getter and setter pattern of P7BImpCalc.
        ''' </summary>
        Public Property P7Detr_r2() As Long
            Get
                Dim objVal = Me(Me.dt740_609.P7Detr_r2Column)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.P7Detr_r2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.P7Detr_r2Column), objVal) Then Me(Me.dt740_609.P7Detr_r2Column) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.P7Detr_r2Column)
                Me.SetField(objVal, value, Me.dt740_609.P7Detr_r2Column.ColumnName)
                Me(Me.dt740_609.P7Detr_r2Column) = objVal
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of P7Detr_r2Column. Passing False gives the same path as the parameterless
        ''' P7Detr_r2.
        ''' </summary>
        Public ReadOnly Property P7Detr_r2(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.P7Detr_r2Column)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.P7Detr_r2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.P7Detr_r2Column), objVal) Then Me(Me.dt740_609.P7Detr_r2Column) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' String property. GetFieldString takes no third argument, so string columns have no
        ''' flagged overload. The setter passes the String as given, including Nothing, to SetField
        ''' without checking it.
        ''' </summary>
        Public Property P7BNoAbPrinc() As String
            Get
                Dim objVal = Me(Me.dt740_609.P7BNoAbPrincColumn)
                Dim strTemp = Me.GetFieldString(objVal, Me.dt740_609.P7BNoAbPrincColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_609.P7BNoAbPrincColumn), objVal) Then Me(Me.dt740_609.P7BNoAbPrincColumn) = objVal
                Return strTemp
            End Get
            Set(ByVal value As String)
                Dim objVal = Me(Me.dt740_609.P7BNoAbPrincColumn)
                Me.SetField(objVal, value, Me.dt740_609.P7BNoAbPrincColumn.ColumnName)
                Me(Me.dt740_609.P7BNoAbPrincColumn) = objVal
            End Set
        End Property
        ''' <summary>
        ''' Short property, so values are limited to -32768 through 32767. Assigning a larger Long
        ''' under implicit conversion throws OverflowException before the setter runs. GetFieldShort
        ''' takes no flag and there is no flagged overload.
        ''' </summary>
        Public Property NumIns_P7() As Short
            Get
                Dim objVal = Me(Me.dt740_609.NumIns_P7Column)
                Dim shtTemp = Me.GetFieldShort(objVal, Me.dt740_609.NumIns_P7Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_609.NumIns_P7Column), objVal) Then Me(Me.dt740_609.NumIns_P7Column) = objVal
                Return shtTemp
            End Get
            Set(ByVal value As Short)
                Dim objVal = Me(Me.dt740_609.NumIns_P7Column)
                Me.SetField(objVal, value, Me.dt740_609.NumIns_P7Column.ColumnName)
                Me(Me.dt740_609.NumIns_P7Column) = objVal
            End Set
        End Property
        ''' <summary>
        ''' Unlike NumIns_P7, this counter is a Long and uses GetFieldlong, so it also has the
        ''' flagged read-only overload.
        ''' </summary>
        Public Property NumIns_Oneri() As Long
            Get
                Dim objVal = Me(Me.dt740_609.NumIns_OneriColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.NumIns_OneriColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.NumIns_OneriColumn), objVal) Then Me(Me.dt740_609.NumIns_OneriColumn) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.NumIns_OneriColumn)
                Me.SetField(objVal, value, Me.dt740_609.NumIns_OneriColumn.ColumnName)
                Me(Me.dt740_609.NumIns_OneriColumn) = objVal
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of NumIns_OneriColumn. It passes bolNegative as the third argument of
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property NumIns_Oneri(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.NumIns_OneriColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.NumIns_OneriColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.NumIns_OneriColumn), objVal) Then Me(Me.dt740_609.NumIns_OneriColumn) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' Long property over TotAltriOneri19Column. Each setter assigns only its own column, so
        ''' setting this one leaves TotAltriOneri19RAP as it was, and no code here derives one from
        ''' the other.
        ''' </summary>
        Public Property TotAltriOneri19() As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri19Column)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri19Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri19Column), objVal) Then Me(Me.dt740_609.TotAltriOneri19Column) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.TotAltriOneri19Column)
                Me.SetField(objVal, value, Me.dt740_609.TotAltriOneri19Column.ColumnName)
                Me(Me.dt740_609.TotAltriOneri19Column) = objVal
            End Set
        End Property
        Public ReadOnly Property TotAltriOneri19(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri19Column)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri19Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri19Column), objVal) Then Me(Me.dt740_609.TotAltriOneri19Column) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' Separate Long column from TotAltriOneri19. Keeping the two consistent, if they must be,
        ''' is not done by these accessors.
        ''' </summary>
        Public Property TotAltriOneri19RAP() As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri19RAPColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri19RAPColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri19RAPColumn), objVal) Then Me(Me.dt740_609.TotAltriOneri19RAPColumn) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.TotAltriOneri19RAPColumn)
                Me.SetField(objVal, value, Me.dt740_609.TotAltriOneri19RAPColumn.ColumnName)
                Me(Me.dt740_609.TotAltriOneri19RAPColumn) = objVal
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of TotAltriOneri19RAPColumn, identical in shape to the other flagged Long
        ''' reads.
        ''' </summary>
        Public ReadOnly Property TotAltriOneri19RAP(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri19RAPColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri19RAPColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri19RAPColumn), objVal) Then Me(Me.dt740_609.TotAltriOneri19RAPColumn) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' Long property over TotAltriOneri26Column, following the same getter and setter pattern
        ''' as TotAltriOneri19.
        ''' </summary>
        Public Property TotAltriOneri26() As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri26Column)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri26Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri26Column), objVal) Then Me(Me.dt740_609.TotAltriOneri26Column) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.TotAltriOneri26Column)
                Me.SetField(objVal, value, Me.dt740_609.TotAltriOneri26Column.ColumnName)
                Me(Me.dt740_609.TotAltriOneri26Column) = objVal
            End Set
        End Property
        Public ReadOnly Property TotAltriOneri26(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri26Column)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri26Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri26Column), objVal) Then Me(Me.dt740_609.TotAltriOneri26Column) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' Long property over TotAltriOneri26RAPColumn, independent of TotAltriOneri26 in this
        ''' code.
        ''' </summary>
        Public Property TotAltriOneri26RAP() As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri26RAPColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri26RAPColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri26RAPColumn), objVal) Then Me(Me.dt740_609.TotAltriOneri26RAPColumn) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.TotAltriOneri26RAPColumn)
                Me.SetField(objVal, value, Me.dt740_609.TotAltriOneri26RAPColumn.ColumnName)
                Me(Me.dt740_609.TotAltriOneri26RAPColumn) = objVal
            End Set
        End Property
        Public ReadOnly Property TotAltriOneri26RAP(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri26RAPColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri26RAPColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri26RAPColumn), objVal) Then Me(Me.dt740_609.TotAltriOneri26RAPColumn) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' The 30_71, 30_76 and 30_90 properties each map to their own column with the same Long
        ''' pattern. None of them reads or updates the others.
        ''' </summary>
        Public Property TotAltriOneri30_71() As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri30_71Column)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri30_71Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri30_71Column), objVal) Then Me(Me.dt740_609.TotAltriOneri30_71Column) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.TotAltriOneri30_71Column)
                Me.SetField(objVal, value, Me.dt740_609.TotAltriOneri30_71Column.ColumnName)
                Me(Me.dt740_609.TotAltriOneri30_71Column) = objVal
            End Set
        End Property
        Public ReadOnly Property TotAltriOneri30_71(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri30_71Column)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri30_71Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri30_71Column), objVal) Then Me(Me.dt740_609.TotAltriOneri30_71Column) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' Long property over TotAltriOneri30_76Column. The setter always assigns the column, so
        ''' column events fire even when the value is unchanged.
        ''' </summary>
        Public Property TotAltriOneri30_76() As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri30_76Column)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri30_76Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri30_76Column), objVal) Then Me(Me.dt740_609.TotAltriOneri30_76Column) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.TotAltriOneri30_76Column)
                Me.SetField(objVal, value, Me.dt740_609.TotAltriOneri30_76Column.ColumnName)
                Me(Me.dt740_609.TotAltriOneri30_76Column) = objVal
            End Set
        End Property
        Public ReadOnly Property TotAltriOneri30_76(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri30_76Column)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri30_76Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri30_76Column), objVal) Then Me(Me.dt740_609.TotAltriOneri30_76Column) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' Last of the TotAltriOneri group, over TotAltriOneri30_90Column.
        ''' </summary>
        Public Property TotAltriOneri30_90() As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri30_90Column)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri30_90Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri30_90Column), objVal) Then Me(Me.dt740_609.TotAltriOneri30_90Column) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.TotAltriOneri30_90Column)
                Me.SetField(objVal, value, Me.dt740_609.TotAltriOneri30_90Column.ColumnName)
                Me(Me.dt740_609.TotAltriOneri30_90Column) = objVal
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of TotAltriOneri30_90Column. As with every getter, it can also write the
        ''' column back when GetFieldlong altered objVal.
        ''' </summary>
        Public ReadOnly Property TotAltriOneri30_90(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.TotAltriOneri30_90Column)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.TotAltriOneri30_90Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.TotAltriOneri30_90Column), objVal) Then Me(Me.dt740_609.TotAltriOneri30_90Column) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' This column is exposed as a String. No date parsing or format check happens in these
        ''' accessors, so any text is handed to SetField.
        ''' </summary>
        Public Property P14DataLeasing() As String
            Get
                Dim objVal = Me(Me.dt740_609.P14DataLeasingColumn)
                Dim strTemp = Me.GetFieldString(objVal, Me.dt740_609.P14DataLeasingColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_609.P14DataLeasingColumn), objVal) Then Me(Me.dt740_609.P14DataLeasingColumn) = objVal
                Return strTemp
            End Get
            Set(ByVal value As String)
                Dim objVal = Me(Me.dt740_609.P14DataLeasingColumn)
                Me.SetField(objVal, value, Me.dt740_609.P14DataLeasingColumn.ColumnName)
                Me(Me.dt740_609.P14DataLeasingColumn) = objVal
            End Set
        End Property
        ''' <summary>
        ''' The getter applies no range check. It returns whatever GetFieldShort makes of the stored
        ''' object, including a value the setter below would refuse, such as one loaded directly
        ''' into the row.
        ''' </summary>
        Public Property P14Anni() As Short
            Get
                Dim objVal = Me(Me.dt740_609.P14AnniColumn)
                Dim shtTemp = Me.GetFieldShort(objVal, Me.dt740_609.P14AnniColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_609.P14AnniColumn), objVal) Then Me(Me.dt740_609.P14AnniColumn) = objVal
                Return shtTemp
            End Get
            Set(ByVal value As Short)
                ' This is a substring test on value.ToString(). Every allowed value is a single
                ' digit between separators, so a multi-digit or negative number never matches, and
                ' exactly 0, 5, 6, 7, 8 and 9 are accepted. For example, 6 gives "6", which is
                ' found, so the value is stored. Then 3 gives "3", which is not found, and 56
                ' gives "56", which is not found because the list holds "5|6".
                If Not "0|5|6|7|8|9".Contains(value.ToString()) Then
                    ' A rejected value shows a modal message box naming the value, the column and
                    ' the table, then the setter returns normally. No exception reaches the
                    ' caller, SetField is not called, and the column keeps its previous content.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P14Anni della tabella 740_609", value.ToString()))
                Else
                    ' The accepted path is the same read, SetField and assign sequence as every
                    ' other setter.
                    Dim objVal = Me(Me.dt740_609.P14AnniColumn)
                    Me.SetField(objVal, value, Me.dt740_609.P14AnniColumn.ColumnName)
                    Me(Me.dt740_609.P14AnniColumn) = objVal
                End If
            End Set
        End Property
        ''' <summary>
        ''' P14ImportoMan and P14Importo are separate Long columns. Nothing in this code copies,
        ''' compares or derives one from the other.
        ''' </summary>
        Public Property P14ImportoMan() As Long
            Get
                Dim objVal = Me(Me.dt740_609.P14ImportoManColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.P14ImportoManColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.P14ImportoManColumn), objVal) Then Me(Me.dt740_609.P14ImportoManColumn) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.P14ImportoManColumn)
                Me.SetField(objVal, value, Me.dt740_609.P14ImportoManColumn.ColumnName)
                Me(Me.dt740_609.P14ImportoManColumn) = objVal
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of P14ImportoManColumn. It passes bolNegative to GetFieldlong and writes
        ''' back only when objVal changed.
        ''' </summary>
        Public ReadOnly Property P14ImportoMan(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.P14ImportoManColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.P14ImportoManColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.P14ImportoManColumn), objVal) Then Me(Me.dt740_609.P14ImportoManColumn) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' Long property over P14ImportoColumn, with the pattern of P14ImportoMan on a different
        ''' column.
        ''' </summary>
        Public Property P14Importo() As Long
            Get
                Dim objVal = Me(Me.dt740_609.P14ImportoColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.P14ImportoColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.P14ImportoColumn), objVal) Then Me(Me.dt740_609.P14ImportoColumn) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.P14ImportoColumn)
                Me.SetField(objVal, value, Me.dt740_609.P14ImportoColumn.ColumnName)
                Me(Me.dt740_609.P14ImportoColumn) = objVal
            End Set
        End Property
        Public ReadOnly Property P14Importo(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.P14ImportoColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.P14ImportoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.P14ImportoColumn), objVal) Then Me(Me.dt740_609.P14ImportoColumn) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' P14PrezzoMan and P14Prezzo are likewise two independent Long columns. Setting one leaves
        ''' the other untouched.
        ''' </summary>
        Public Property P14PrezzoMan() As Long
            Get
                Dim objVal = Me(Me.dt740_609.P14PrezzoManColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.P14PrezzoManColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.P14PrezzoManColumn), objVal) Then Me(Me.dt740_609.P14PrezzoManColumn) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.P14PrezzoManColumn)
                Me.SetField(objVal, value, Me.dt740_609.P14PrezzoManColumn.ColumnName)
                Me(Me.dt740_609.P14PrezzoManColumn) = objVal
            End Set
        End Property
        Public ReadOnly Property P14PrezzoMan(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.P14PrezzoManColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.P14PrezzoManColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.P14PrezzoManColumn), objVal) Then Me(Me.dt740_609.P14PrezzoManColumn) = objVal
                Return lngTemp
            End Get
        End Property
        ''' <summary>
        ''' Last column property of the row, over P14PrezzoColumn, with the same getter and setter
        ''' pattern as the other Long columns.
        ''' </summary>
        Public Property P14Prezzo() As Long
            Get
                Dim objVal = Me(Me.dt740_609.P14PrezzoColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.P14PrezzoColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_609.P14PrezzoColumn), objVal) Then Me(Me.dt740_609.P14PrezzoColumn) = objVal
                Return lngTemp
            End Get
            Set(ByVal value As Long)
                Dim objVal = Me(Me.dt740_609.P14PrezzoColumn)
                Me.SetField(objVal, value, Me.dt740_609.P14PrezzoColumn.ColumnName)
                Me(Me.dt740_609.P14PrezzoColumn) = objVal
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of P14PrezzoColumn. P14Prezzo(False) returns the same value as the
        ''' parameterless P14Prezzo.
        ''' </summary>
        Public ReadOnly Property P14Prezzo(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal = Me(Me.dt740_609.P14PrezzoColumn)
                Dim lngTemp = Me.GetFieldlong(objVal, Me.dt740_609.P14PrezzoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_609.P14PrezzoColumn), objVal) Then Me(Me.dt740_609.P14PrezzoColumn) = objVal
                Return lngTemp
            End Get
        End Property

    End Class


End Class
