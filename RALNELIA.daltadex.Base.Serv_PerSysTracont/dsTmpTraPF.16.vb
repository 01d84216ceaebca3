' Gives a DataSet derived from the framework's DataSetBase a typed row class whose columns all
' appear as Decimal properties. Every getter reads its cell through the DataRow indexer, using the
' column object taken from dtX804RF. It turns a null cell into 0 by catching the failed cast.
' Every setter stores DBNull when given 0 and stores the value itself otherwise, so zero and null
' are one state in both directions and callers get plain numbers with no IsNull checks. The
' properties share no state beyond the row's own cells, and they can be read or written in any
' order.
Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X804RFRow
        Inherits DataRow

        ''' <summary>
        ''' Both accessors use the same column object, so a write here is seen at once by the next
        ''' read on this row. Setting 0 and reading it back gives 0, but by way of a stored null
        ''' rather than a stored zero.
        ''' </summary>
        Public Property X804_IncrLavInt() As Decimal
            Get
                ' Only the cast is guarded. A null cell holds DBNull, and converting DBNull to
                ' Decimal with CType raises InvalidCastException, which the handler below absorbs.
                Try
                    ' The indexer returns the row's current version. On a deleted row it throws
                    ' DeletedRowInaccessibleException, which is not an InvalidCastException, so it
                    ' passes straight through to the caller.
                    Return CType(Me(Me.dtX804RF.X804_IncrLavIntColumn), Decimal)
                Catch e As InvalidCastException
                    ' A null cell and a cell that really holds 0 both come back as 0 here, so the
                    ' returned value alone cannot tell whether the column was ever filled.
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                ' Decimal equality ignores scale and the sign of zero. So 0.00D, -0D, or a result
                ' such as 12.5D - 12.50D all count as zero and end up stored as null.
                If value = 0 Then
                    ' Writing DBNull marks the cell null, so IsNull on this column becomes true.
                    ' If the column disallows nulls, DataRow rejects this write with
                    ' NoNullAllowedException instead.
                    Me(Me.dtX804RF.X804_IncrLavIntColumn) = System.Convert.DBNull
                Else
                    ' Non-zero values, negatives included, are stored as given: setting -150.25
                    ' stores -150.25, and the getter returns -150.25 unchanged.
                    Me(Me.dtX804RF.X804_IncrLavIntColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The same read and write rules apply, traced here for zero. Setting 0 stores DBNull; the
        ''' next read fails the cast and returns 0. A round trip of 0 therefore looks lossless to
        ''' callers even though the cell is null.
        ''' </summary>
        Public Property X804_AltriCompPosImp() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_AltriCompPosImpColumn), Decimal)
                Catch e As InvalidCastException
                    ' Because a null cell reads as 0 here and in every sibling getter, sums over
                    ' these properties need no null checks. For example, cells of 100, null and
                    ' 25.5 add up to 125.5.
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                ' The test looks only at the incoming value and ignores the cell's previous
                ' content. Writing 0 over 500 clears the cell to null, and writing 0 over a null
                ' cell stores null again.
                If value = 0 Then
                    Me(Me.dtX804RF.X804_AltriCompPosImpColumn) = System.Convert.DBNull
                Else
                    ' Both branches write through the indexer, so the table's ColumnChanging and
                    ' ColumnChanged events fire whether the stored value ends up null or a number.
                    Me(Me.dtX804RF.X804_AltriCompPosImpColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' X804_Filler02 follows exactly the same zero-to-null mapping as the other columns. A
        ''' non-zero amount written to it is kept and read back like any other.
        ''' </summary>
        Public Property X804_Filler02() As Decimal
            Get
                Try
                    ' The column object must belong to this row's table. Otherwise the indexer
                    ' throws ArgumentException, which the Try leaves uncaught because it handles
                    ' only InvalidCastException.
                    Return CType(Me(Me.dtX804RF.X804_Filler02Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                ' An Integer argument widens to Decimal before this test, so passing 0 from an
                ' Integer counter still clears the cell to null.
                If value = 0 Then
                    Me(Me.dtX804RF.X804_Filler02Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler02Column) = value
                End If
            End Set
        End Property
        Public Property X804_Filler03() As Decimal
            Get
                Try
                    ' A Decimal is a value type, so this getter can never hand back Nothing. Its
                    ' only fallback for a null cell is 0.
                    Return CType(Me(Me.dtX804RF.X804_Filler03Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_Filler03Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler03Column) = value
                End If
            End Set
        End Property
        Public Property X804_EsIniOpere() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_EsIniOpereColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                ' No range or sign check is made here. Any Decimal is accepted, limited only by
                ' whatever constraints the column itself carries.
                If value = 0 Then
                    Me(Me.dtX804RF.X804_EsIniOpereColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_EsIniOpereColumn) = value
                End If
            End Set
        End Property
        Public Property X804_Filler04() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_Filler04Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_Filler04Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler04Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Each property touches exactly one column, so writing this one leaves every other cell in
        ''' the row as it was.
        ''' </summary>
        Public Property X804_RimFinOpere() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_RimFinOpereColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_RimFinOpereColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_RimFinOpereColumn) = value
                End If
            End Set
        End Property
        Public Property X804_RicAggioFisso() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_RicAggioFissoColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                ' Writing the same non-zero value twice stores it twice. The setter never compares
                ' with the current cell before writing.
                If value = 0 Then
                    Me(Me.dtX804RF.X804_RicAggioFissoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_RicAggioFissoColumn) = value
                End If
            End Set
        End Property
        Public Property X804_EsIniAggFisso() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_EsIniAggFissoColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_EsIniAggFissoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_EsIniAggFissoColumn) = value
                End If
            End Set
        End Property
        Public Property X804_RimFinAggFisso() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_RimFinAggFissoColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_RimFinAggFissoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_RimFinAggFissoColumn) = value
                End If
            End Set
        End Property
        Public Property X804_CostiAggFisso() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_CostiAggFissoColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_CostiAggFissoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CostiAggFissoColumn) = value
                End If
            End Set
        End Property
        Public Property X804_BeniDistrAggio() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_BeniDistrAggioColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_BeniDistrAggioColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_BeniDistrAggioColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' This property and X804_EsIniMerci_Min below are independent columns. Nothing in either
        ''' accessor keeps the two consistent, so each must be set on its own.
        ''' </summary>
        Public Property X804_EsIniMerci_Tot() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_EsIniMerci_TotColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_EsIniMerci_TotColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_EsIniMerci_TotColumn) = value
                End If
            End Set
        End Property
        Public Property X804_EsIniMerci_Min() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_EsIniMerci_MinColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_EsIniMerci_MinColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_EsIniMerci_MinColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' As with the earlier pair, this property and X804_RimFinMerci_Min are written separately.
        ''' Setting one to 0 nulls only its own cell.
        ''' </summary>
        Public Property X804_RimFinMerci_Tot() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_RimFinMerci_TotColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_RimFinMerci_TotColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_RimFinMerci_TotColumn) = value
                End If
            End Set
        End Property
        Public Property X804_RimFinMerci_Min() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_RimFinMerci_MinColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_RimFinMerci_MinColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_RimFinMerci_MinColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' If reading is ever changed to use the indexer without the Try, a null cell would raise
        ''' InvalidCastException to every caller that now relies on getting 0.
        ''' </summary>
        Public Property X804_CostiMatPrime() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_CostiMatPrimeColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_CostiMatPrimeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CostiMatPrimeColumn) = value
                End If
            End Set
        End Property
        Public Property X804_CostiProdServ() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_CostiProdServColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_CostiProdServColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CostiProdServColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Filler columns take part in the same conventions. A sum that includes this getter counts
        ''' a null cell here as 0.
        ''' </summary>
        Public Property X804_Filler05() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_Filler05Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_Filler05Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler05Column) = value
                End If
            End Set
        End Property
        Public Property X804_AltriCostiServ() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_AltriCostiServColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_AltriCostiServColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltriCostiServColumn) = value
                End If
            End Set
        End Property
        Public Property X804_LeasingBeniMob() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_LeasingBeniMobColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                ' The zero test runs before any write, so a value of 0 never reaches the cell as a
                ' numeric zero. Only DBNull can represent it.
                If value = 0 Then
                    Me(Me.dtX804RF.X804_LeasingBeniMobColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_LeasingBeniMobColumn) = value
                End If
            End Set
        End Property
        Public Property X804_GodBMobNoFin() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_GodBMobNoFinColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_GodBMobNoFinColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_GodBMobNoFinColumn) = value
                End If
            End Set
        End Property
        Public Property X804_CanoniB_Strum() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_CanoniB_StrumColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_CanoniB_StrumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CanoniB_StrumColumn) = value
                End If
            End Set
        End Property
        Public Property X804_Filler06() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_Filler06Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_Filler06Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler06Column) = value
                End If
            End Set
        End Property
        Public Property X804_AltriCostiGodBeni() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_AltriCostiGodBeniColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                ' The reading path for a null cell is always the same: the cast of DBNull fails,
                ' and the handler below turns that failure into 0.
                If value = 0 Then
                    Me(Me.dtX804RF.X804_AltriCostiGodBeniColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltriCostiGodBeniColumn) = value
                End If
            End Set
        End Property
        Public Property X804_AltreSpProfEst() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_AltreSpProfEstColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_AltreSpProfEstColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltreSpProfEstColumn) = value
                End If
            End Set
        End Property
        Public Property X804_Filler07() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_Filler07Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_Filler07Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler07Column) = value
                End If
            End Set
        End Property
        Public Property X804_AltreSpCoCoCo() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_AltreSpCoCoCoColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                ' Any non-zero amount, large or fractional, is boxed and passed to the indexer
                ' unchanged. For example, 0.01 is stored as 0.01, not rounded to null.
                If value = 0 Then
                    Me(Me.dtX804RF.X804_AltreSpCoCoCoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltreSpCoCoCoColumn) = value
                End If
            End Set
        End Property
        Public Property X804_AltreSpLavDip() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_AltreSpLavDipColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_AltreSpLavDipColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltreSpLavDipColumn) = value
                End If
            End Set
        End Property
        Public Property X804_AmmBeniStrum() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_AmmBeniStrumColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_AmmBeniStrumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AmmBeniStrumColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' No amount threshold is applied by this property. Every non-zero Decimal is stored as
        ''' given, and 0 is stored as null, like the other columns.
        ''' </summary>
        Public Property X804_SpBeni516Euro() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_SpBeni516EuroColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_SpBeni516EuroColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_SpBeni516EuroColumn) = value
                End If
            End Set
        End Property
        Public Property X804_AltreQuoteAmm() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_AltreQuoteAmmColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_AltreQuoteAmmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltreQuoteAmmColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Inside BeginEdit the indexer reads and writes the proposed version, so this getter sees
        ''' pending values before EndEdit. CancelEdit discards them, including a null stored for 0.
        ''' </summary>
        Public Property X804_Accantonamenti() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_AccantonamentiColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_AccantonamentiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AccantonamentiColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The last property keeps the shared rule: a read never raises for a null cell, and a
        ''' write of 0 never stores a numeric zero.
        ''' </summary>
        Public Property X804_Filler08() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_Filler08Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(value As Decimal)
                If value = 0 Then
                    Me(Me.dtX804RF.X804_Filler08Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler08Column) = value
                End If
            End Set
        End Property

    End Class

End Class
