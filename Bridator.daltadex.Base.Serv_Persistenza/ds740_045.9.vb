' Exposes the columns of a typed data row as strongly typed properties, reading and writing each
' cell through helper methods of the row's base class. Every getter fetches the cell with Me.Item
' on a column object taken from Me.dt740_045 and hands that helper the cell together with the same
' column's ColumnName. Every setter passes the cell, the new value and the column name to
' SetField. Long and Decimal columns come as a read/write property plus a read-only overload that
' takes a Boolean and passes it through. String columns have only the read/write form. The
' accessors keep no state of their own, so they can be called in any order.
Partial Public Class ds740_045
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_045Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Only the Boolean overload of N5_UtiCreLim is declared here, so this column has no setter
        ''' among these members. The flag goes to GetFieldlong as its third argument in place of the
        ''' literal 0 that the parameterless getters below send.
        ''' </summary>
        Public ReadOnly Property N5_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                ' The column is looked up through Me.dt740_045 on every read rather than cached,
                ' so the value reflects whatever the cell holds at call time.
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_UtiCreLimColumn), Me.dt740_045.N5_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' VB lets this parameterless property and the Boolean-indexed N5_EccImp below share one
        ''' name; callers choose by writing row.N5_EccImp or row.N5_EccImp(flag). Both read the same
        ''' column.
        ''' </summary>
        Public Property N5_EccImp() As Long
            Get
                ' The literal 0 fills the helper's third argument, so this getter and the overload
                ' below differ in that argument alone.
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_EccImpColumn), Me.dt740_045.N5_EccImpColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                ' SetField takes the cell first, then the new value, then the column name, an
                ' order unlike the getters, where the name comes second. Keep this order when
                ' adding columns.
                SetField(Me.Item(Me.dt740_045.N5_EccImpColumn), value, Me.dt740_045.N5_EccImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter; writes go through the parameterless N5_EccImp property
        ''' above.
        ''' </summary>
        Public ReadOnly Property N5_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_EccImpColumn), Me.dt740_045.N5_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N5_AccVers follows the same getter/setter/overload pattern over its own column. The Item
        ''' lookup and the ColumnName must both use N5_AccVersColumn, or the helper would receive a
        ''' name that does not match the cell it reads.
        ''' </summary>
        Public Property N5_AccVers() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_AccVersColumn), Me.dt740_045.N5_AccVersColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_045.N5_AccVersColumn), value, Me.dt740_045.N5_AccVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_AccVersColumn), Me.dt740_045.N5_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N5_QuoImp_Ires and N5_QuoMin_Ires further down are separate columns from the similarly
        ''' named ones without the suffix. Each property must point at its own column object.
        ''' </summary>
        Public Property N5_QuoImp_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoImp_IresColumn), Me.dt740_045.N5_QuoImp_IresColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_045.N5_QuoImp_IresColumn), value, Me.dt740_045.N5_QuoImp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoImp_IresColumn), Me.dt740_045.N5_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N5_QuoMin reads and writes N5_QuoMinColumn only. It has no link to N5_QuoMin_Ires beyond
        ''' the shared prefix.
        ''' </summary>
        Public Property N5_QuoMin() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoMinColumn), Me.dt740_045.N5_QuoMinColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_045.N5_QuoMinColumn), value, Me.dt740_045.N5_QuoMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoMinColumn), Me.dt740_045.N5_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The suffixed column gets the same Long pair as its unsuffixed neighbour. Setting one
        ''' leaves the other untouched.
        ''' </summary>
        Public Property N5_QuoMin_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoMin_IresColumn), Me.dt740_045.N5_QuoMin_IresColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_045.N5_QuoMin_IresColumn), value, Me.dt740_045.N5_QuoMin_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoMin_IresColumn), Me.dt740_045.N5_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Values are exchanged as Long in both directions, so any conversion between the cell's
        ''' stored type and Long is left to GetFieldlong and SetField.
        ''' </summary>
        Public Property N5_DiCuiNoUti() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_DiCuiNoUtiColumn), Me.dt740_045.N5_DiCuiNoUtiColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_045.N5_DiCuiNoUtiColumn), value, Me.dt740_045.N5_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_DiCuiNoUtiColumn), Me.dt740_045.N5_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N5_ACE is a plain Long pair like the others. Nothing in this property computes or checks
        ''' the value.
        ''' </summary>
        Public Property N5_ACE() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_ACEColumn), Me.dt740_045.N5_ACEColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_045.N5_ACEColumn), value, Me.dt740_045.N5_ACEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_ACEColumn), Me.dt740_045.N5_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like every Long column here, the Boolean overload is read-only. There is no way to pass
        ''' the flag when writing.
        ''' </summary>
        Public Property N5_ImpContrEst() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_ImpContrEstColumn), Me.dt740_045.N5_ImpContrEstColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_045.N5_ImpContrEstColumn), value, Me.dt740_045.N5_ImpContrEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_ImpContrEstColumn), Me.dt740_045.N5_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N5_QuoRedImpSostCPB and N5_QuoImpSostCPB below are distinct columns whose names differ
        ''' only by "Red". Copying one block to make the other requires changing all three column
        ''' references.
        ''' </summary>
        Public Property N5_QuoRedImpSostCPB() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoRedImpSostCPBColumn), Me.dt740_045.N5_QuoRedImpSostCPBColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_045.N5_QuoRedImpSostCPBColumn), value, Me.dt740_045.N5_QuoRedImpSostCPBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_QuoRedImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoRedImpSostCPBColumn), Me.dt740_045.N5_QuoRedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This getter and setter both use N5_QuoImpSostCPBColumn, matching the overload that
        ''' follows.
        ''' </summary>
        Public Property N5_QuoImpSostCPB() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoImpSostCPBColumn), Me.dt740_045.N5_QuoImpSostCPBColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_045.N5_QuoImpSostCPBColumn), value, Me.dt740_045.N5_QuoImpSostCPBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_QuoImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoImpSostCPBColumn), Me.dt740_045.N5_QuoImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N5_QuoRedEffettCPB is a separate column from N5_RedEffettCPB_Ires further down, despite
        ''' the overlap in their names.
        ''' </summary>
        Public Property N5_QuoRedEffettCPB() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoRedEffettCPBColumn), Me.dt740_045.N5_QuoRedEffettCPBColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_045.N5_QuoRedEffettCPBColumn), value, Me.dt740_045.N5_QuoRedEffettCPBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_QuoRedEffettCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoRedEffettCPBColumn), Me.dt740_045.N5_QuoRedEffettCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long pair shape; the overload below forwards the caller's Boolean unchanged.
        ''' </summary>
        Public Property N5_QuoSogliaCPB() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoSogliaCPBColumn), Me.dt740_045.N5_QuoSogliaCPBColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_045.N5_QuoSogliaCPBColumn), value, Me.dt740_045.N5_QuoSogliaCPBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_QuoSogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_QuoSogliaCPBColumn), Me.dt740_045.N5_QuoSogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This column is read through GetFieldDec instead of GetFieldlong, the one Decimal member
        ''' in this file. Its 0 and Boolean arguments are passed the same way as for the Long
        ''' columns.
        ''' </summary>
        Public Property N5_QuoMaggAccCPB() As Decimal
            Get
                ' Passing 0 here matches the Long getters, so the Decimal helper receives the same
                ' third-argument convention.
                Return GetFieldDec(Me.Item(Me.dt740_045.N5_QuoMaggAccCPBColumn), Me.dt740_045.N5_QuoMaggAccCPBColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Decimal)
                ' The setter takes a Decimal, so fractional values reach SetField without being
                ' rounded in this property.
                SetField(Me.Item(Me.dt740_045.N5_QuoMaggAccCPBColumn), value, Me.dt740_045.N5_QuoMaggAccCPBColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the Decimal counterpart of the Boolean overloads above, forwarding the flag to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property N5_QuoMaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_045.N5_QuoMaggAccCPBColumn), Me.dt740_045.N5_QuoMaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the last Long pair in the file. The members after it are String columns without
        ''' a Boolean overload.
        ''' </summary>
        Public Property N5_RedEffettCPB_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_RedEffettCPB_IresColumn), Me.dt740_045.N5_RedEffettCPB_IresColumn.ColumnName, 0)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_045.N5_RedEffettCPB_IresColumn), value, Me.dt740_045.N5_RedEffettCPB_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_RedEffettCPB_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_045.N5_RedEffettCPB_IresColumn), Me.dt740_045.N5_RedEffettCPB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String getters call GetFieldString with just the cell and the column name. There is no
        ''' third argument and no read-only overload.
        ''' </summary>
        Public Property N6_CodAna() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_045.N6_CodAnaColumn), Me.dt740_045.N6_CodAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' String setters use the same SetField argument order as the numeric ones. The
                ' value is passed as the String received.
                SetField(Me.Item(Me.dt740_045.N6_CodAnaColumn), value, Me.dt740_045.N6_CodAnaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N6_DatVarAna is typed as String, so no date parsing or formatting happens in this
        ''' property. Callers get and supply the text form.
        ''' </summary>
        Public Property N6_DatVarAna() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_045.N6_DatVarAnaColumn), Me.dt740_045.N6_DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_045.N6_DatVarAnaColumn), value, Me.dt740_045.N6_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N6_OraVarAna is likewise kept as String, and any format check is outside this accessor.
        ''' </summary>
        Public Property N6_OraVarAna() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_045.N6_OraVarAnaColumn), Me.dt740_045.N6_OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_045.N6_OraVarAnaColumn), value, Me.dt740_045.N6_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N6_DatVarCar and N6_OraVarCar below mirror the pair above but map to their own columns.
        ''' The two pairs are not kept in step by this code.
        ''' </summary>
        Public Property N6_DatVarCar() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_045.N6_DatVarCarColumn), Me.dt740_045.N6_DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_045.N6_DatVarCarColumn), value, Me.dt740_045.N6_DatVarCarColumn.ColumnName)
            End Set
        End Property
        Public Property N6_OraVarCar() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_045.N6_OraVarCarColumn), Me.dt740_045.N6_OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_045.N6_OraVarCarColumn), value, Me.dt740_045.N6_OraVarCarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N6_CodFis is a plain String pass-through, with no length or format validation here.
        ''' </summary>
        Public Property N6_CodFis() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_045.N6_CodFisColumn), Me.dt740_045.N6_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_045.N6_CodFisColumn), value, Me.dt740_045.N6_CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property N6_Cognome() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_045.N6_CognomeColumn), Me.dt740_045.N6_CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_045.N6_CognomeColumn), value, Me.dt740_045.N6_CognomeColumn.ColumnName)
            End Set
        End Property
        Public Property N6_Nome() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_045.N6_NomeColumn), Me.dt740_045.N6_NomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_045.N6_NomeColumn), value, Me.dt740_045.N6_NomeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N6_Telefono is stored and returned as text, so leading zeros or separators survive
        ''' unchanged through this property.
        ''' </summary>
        Public Property N6_Telefono() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_045.N6_TelefonoColumn), Me.dt740_045.N6_TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_045.N6_TelefonoColumn), value, Me.dt740_045.N6_TelefonoColumn.ColumnName)
            End Set
        End Property
        Public Property N6_CodComN() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_045.N6_CodComNColumn), Me.dt740_045.N6_CodComNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_045.N6_CodComNColumn), value, Me.dt740_045.N6_CodComNColumn.ColumnName)
            End Set
        End Property
        Public Property N6_ComNas() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_045.N6_ComNasColumn), Me.dt740_045.N6_ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_045.N6_ComNasColumn), value, Me.dt740_045.N6_ComNasColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N6_ProNas is the last column accessor. A new column should copy one of these blocks and
        ''' replace every column reference in it.
        ''' </summary>
        Public Property N6_ProNas() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_045.N6_ProNasColumn), Me.dt740_045.N6_ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_045.N6_ProNasColumn), value, Me.dt740_045.N6_ProNasColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
