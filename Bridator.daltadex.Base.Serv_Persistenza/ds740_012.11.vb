Partial Public Class ds740_012
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_012Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' AccAddComD is exposed in this class only through this read-only form, so callers cannot
        ''' assign it through these properties.
        ''' </summary>
        Public Overloads ReadOnly Property AccAddComD(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This overload is the only AccAddComD form in this class, so every read through
                ' it must pass a flag. Passing False gives the same GetFieldDec call that the
                ' plain getters make for their own columns.
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.AccAddComDColumn), dt740_012.AccAddComDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount follows the same pattern: a parameterless read-write property plus a
        ''' read-only overload taking bolNegative. Both read the same column and differ only in the
        ''' flag handed to GetFieldDec, which the plain getter fixes at False. Renaming or retyping
        ''' a column means editing the getter, the setter and the overload together.
        ''' </summary>
        Public Overloads Property SalIrapD() As Decimal
            Get
                ' The column object and its ColumnName come from the same table column, so the
                ' lookup and the name passed with it cannot disagree; keep passing them as a pair
                ' when adding a field.
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.SalIrapDColumn), dt740_012.SalIrapDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writes go through SetField with the column name instead of assigning Item
                ' directly, so whatever SetField applies to a value applies here too; new setters
                ' should use the same call.
                MyBase.SetField(MyBase.Item(dt740_012.SalIrapDColumn), value, dt740_012.SalIrapDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Being ReadOnly, this overload never writes; an assignment to SalIrapD always resolves to
        ''' the parameterless property. Calling it with False returns the same value as the plain
        ''' getter.
        ''' </summary>
        Public Overloads ReadOnly Property SalIrapD(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Here the flag comes from the caller, not a fixed False. SalIrapD(True) and
                ' SalIrapD(False) read the same cell and column name and differ only in what
                ' GetFieldDec does with the flag.
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.SalIrapDColumn), dt740_012.SalIrapDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter gives SetField only the Ac1IrpefD cell and its column name. Nothing in this
        ''' property updates SalIrapD, Ac2IrpefD or the totals, so a caller that keeps them in step
        ''' must assign each one.
        ''' </summary>
        Public Overloads Property Ac1IrpefD() As Decimal
            Get
                ' The value is read from the row on each call, and the class keeps no copy. A
                ' change made through the setter or straight to the column shows up on the next
                ' read.
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac1IrpefDColumn), dt740_012.Ac1IrpefDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is passed on with no sign or range check here, so zero and negative
                ' amounts reach SetField exactly as assigned.
                MyBase.SetField(MyBase.Item(dt740_012.Ac1IrpefDColumn), value, dt740_012.Ac1IrpefDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overloads lets this form share its name with the read-write property, and supplying an
        ''' argument selects it at compile time. Because it is ReadOnly, it can never be the target
        ''' of an assignment.
        ''' </summary>
        Public Overloads ReadOnly Property Ac1IrpefD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac1IrpefDColumn), dt740_012.Ac1IrpefDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ac1IrapD and Ac2IrapD are separate columns, and no property in this class copies one
        ''' into the other.
        ''' </summary>
        Public Overloads Property Ac1IrapD() As Decimal
            Get
                ' Example: after Ac1IrapD = 75.5D, this getter passes the stored cell, its column
                ' name and False to GetFieldDec. Ac1IrapD(False) passes exactly the same
                ' arguments, so both reads agree.
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac1IrapDColumn), dt740_012.Ac1IrapDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The cell is fetched through MyBase.Item, so the base class's indexer is used
                ' even if this row class declares an Item of its own. Every property here relies
                ' on that same call.
                MyBase.SetField(MyBase.Item(dt740_012.Ac1IrapDColumn), value, dt740_012.Ac1IrapDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' To change this amount, assign the parameterless Ac1IrapD; this form only reads.
        ''' </summary>
        Public Overloads ReadOnly Property Ac1IrapD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac1IrapDColumn), dt740_012.Ac1IrapDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IvaParamD and IvaStudiD are stored in their own columns, and neither property reads or
        ''' writes the other's column.
        ''' </summary>
        Public Overloads Property IvaParamD() As Decimal
            Get
                ' Because the False here is fixed, switching a caller from IvaParamD to
                ' IvaParamD(False) leaves the result unchanged.
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.IvaParamDColumn), dt740_012.IvaParamDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Assignments to different columns can be made in any order, since each setter
                ' writes only its own cell.
                MyBase.SetField(MyBase.Item(dt740_012.IvaParamDColumn), value, dt740_012.IvaParamDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Use this form when the flag has to vary per call. The same IvaParamD cell is read either
        ''' way.
        ''' </summary>
        Public Overloads ReadOnly Property IvaParamD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.IvaParamDColumn), dt740_012.IvaParamDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property IvaStudiD() As Decimal
            Get
                ' The read goes through GetFieldDec like every other amount, so IvaStudiD gets the
                ' same handling as its neighbours.
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.IvaStudiDColumn), dt740_012.IvaStudiDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_012.IvaStudiDColumn), value, dt740_012.IvaStudiDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IvaStudiD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.IvaStudiDColumn), dt740_012.IvaStudiDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' MagIvaStudiD is its own column and is not computed from IvaStudiD here. If the two must
        ''' agree, each needs its own assignment.
        ''' </summary>
        Public Overloads Property MagIvaStudiD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.MagIvaStudiDColumn), dt740_012.MagIvaStudiDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Only the MagIvaStudiD cell is written. IvaStudiD keeps whatever it held before.
                MyBase.SetField(MyBase.Item(dt740_012.MagIvaStudiDColumn), value, dt740_012.MagIvaStudiDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property MagIvaStudiD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.MagIvaStudiDColumn), dt740_012.MagIvaStudiDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IvsTitD, SalIvsTitD, Ac1IvsTitD and Ac2IvsTitD are four separate columns read and
        ''' written the same way. IvsColD, SalIvsColD, Ac1IvsColD and Ac2IvsColD mirror them.
        ''' </summary>
        Public Overloads Property IvsTitD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.IvsTitDColumn), dt740_012.IvsTitDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writing IvsTitD has no effect on SalIvsTitD, Ac1IvsTitD or Ac2IvsTitD. Each
                ' holds its own stored value.
                MyBase.SetField(MyBase.Item(dt740_012.IvsTitDColumn), value, dt740_012.IvsTitDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IvsTitD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.IvsTitDColumn), dt740_012.IvsTitDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IvsColD is kept apart from IvsTitD: each property names only its own column object, so
        ''' one cannot change when the other is set.
        ''' </summary>
        Public Overloads Property IvsColD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.IvsColDColumn), dt740_012.IvsColDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The assigned Decimal goes to SetField with the IvsColD column name from the same
                ' column object used for the cell.
                MyBase.SetField(MyBase.Item(dt740_012.IvsColDColumn), value, dt740_012.IvsColDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IvsColD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.IvsColDColumn), dt740_012.IvsColDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SalIvsTitD follows the same paired pattern. Its plain getter fixes the flag at False,
        ''' and the overload below takes it from the caller.
        ''' </summary>
        Public Overloads Property SalIvsTitD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.SalIvsTitDColumn), dt740_012.SalIvsTitDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_012.SalIvsTitDColumn), value, dt740_012.SalIvsTitDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SalIvsTitD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.SalIvsTitDColumn), dt740_012.SalIvsTitDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ac1IvsTitD is read and written only through its own column. Setting it does not touch
        ''' SalIvsTitD or Ac2IvsTitD.
        ''' </summary>
        Public Overloads Property Ac1IvsTitD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac1IvsTitDColumn), dt740_012.Ac1IvsTitDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_012.Ac1IvsTitDColumn), value, dt740_012.Ac1IvsTitDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Ac1IvsTitD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac1IvsTitDColumn), dt740_012.Ac1IvsTitDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SalIvsColD is the IvsCol counterpart of SalIvsTitD and works identically, but on its own
        ''' column.
        ''' </summary>
        Public Overloads Property SalIvsColD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.SalIvsColDColumn), dt740_012.SalIvsColDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_012.SalIvsColDColumn), value, dt740_012.SalIvsColDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SalIvsColD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.SalIvsColDColumn), dt740_012.SalIvsColDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ac1IvsColD sits alongside Ac2IvsColD further down. The two are separate columns with no
        ''' link between them in this class.
        ''' </summary>
        Public Overloads Property Ac1IvsColD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac1IvsColDColumn), dt740_012.Ac1IvsColDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_012.Ac1IvsColDColumn), value, dt740_012.Ac1IvsColDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Ac1IvsColD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac1IvsColDColumn), dt740_012.Ac1IvsColDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SalContPrevD and Ac1ContPrevD each map one-to-one to a column, and neither is derived
        ''' from the other here.
        ''' </summary>
        Public Overloads Property SalContPrevD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.SalContPrevDColumn), dt740_012.SalContPrevDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_012.SalContPrevDColumn), value, dt740_012.SalContPrevDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SalContPrevD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.SalContPrevDColumn), dt740_012.SalContPrevDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Ac1ContPrevD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac1ContPrevDColumn), dt740_012.Ac1ContPrevDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' A negative or zero value is handed to SetField unchanged, as with every setter
                ' in this class.
                MyBase.SetField(MyBase.Item(dt740_012.Ac1ContPrevDColumn), value, dt740_012.Ac1ContPrevDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Ac1ContPrevD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac1ContPrevDColumn), dt740_012.Ac1ContPrevDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SalAltreImpD is a separate stored amount. Its setter affects only its own cell and
        ''' leaves TotSalD as it was.
        ''' </summary>
        Public Overloads Property SalAltreImpD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.SalAltreImpDColumn), dt740_012.SalAltreImpDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_012.SalAltreImpDColumn), value, dt740_012.SalAltreImpDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SalAltreImpD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.SalAltreImpDColumn), dt740_012.SalAltreImpDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This class stores TotSalD as its own column and derives it from none of the other
        ''' properties; setting a component here does not change the total.
        ''' </summary>
        Public Overloads Property TotSalD() As Decimal
            Get
                ' For example, raising SalIrapD from 100 to 140 leaves TotSalD at its previous
                ' stored value until this setter is called.
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.TotSalDColumn), dt740_012.TotSalDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writing the total directly is the only way this class changes TotSalD. No
                ' component setter calls it.
                MyBase.SetField(MyBase.Item(dt740_012.TotSalDColumn), value, dt740_012.TotSalDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotSalD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.TotSalDColumn), dt740_012.TotSalDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like TotSalD, this total is read and written as a separate column, not computed from
        ''' other fields in this class.
        ''' </summary>
        Public Overloads Property TotCreDimID() As Decimal
            Get
                ' The read passes False like the other plain getters. TotCreDimID(True) reads the
                ' same cell with the other flag value.
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.TotCreDimIDColumn), dt740_012.TotCreDimIDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_012.TotCreDimIDColumn), value, dt740_012.TotCreDimIDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotCreDimID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.TotCreDimIDColumn), dt740_012.TotCreDimIDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotVersID is likewise a stored column. Its getter and setter touch only TotVersIDColumn,
        ''' so nothing else in the row moves when it is assigned.
        ''' </summary>
        Public Overloads Property TotVersID() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.TotVersIDColumn), dt740_012.TotVersIDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_012.TotVersIDColumn), value, dt740_012.TotVersIDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotVersID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.TotVersIDColumn), dt740_012.TotVersIDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Ac2 amounts (Ac2IrpefD, Ac2IrapD, Ac2IvsTitD and Ac2IvsColD) are columns separate
        ''' from their Ac1 counterparts, and they are read and written with the same calls.
        ''' </summary>
        Public Overloads Property Ac2IrpefD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac2IrpefDColumn), dt740_012.Ac2IrpefDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_012.Ac2IrpefDColumn), value, dt740_012.Ac2IrpefDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Ac2IrpefD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac2IrpefDColumn), dt740_012.Ac2IrpefDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ac2IrapD is independent of Ac1IrapD. Setting one gives the other no new value.
        ''' </summary>
        Public Overloads Property Ac2IrapD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac2IrapDColumn), dt740_012.Ac2IrapDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_012.Ac2IrapDColumn), value, dt740_012.Ac2IrapDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Ac2IrapD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac2IrapDColumn), dt740_012.Ac2IrapDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ac2IvsTitD completes the IvsTit group of four columns, each with its own getter, setter
        ''' and flag overload.
        ''' </summary>
        Public Overloads Property Ac2IvsTitD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac2IvsTitDColumn), dt740_012.Ac2IvsTitDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dt740_012.Ac2IvsTitDColumn), value, dt740_012.Ac2IvsTitDColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Ac2IvsTitD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac2IvsTitDColumn), dt740_012.Ac2IvsTitDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ac2IvsColD reads with the flag fixed at False and writes through SetField with its own
        ''' column name, like the properties above.
        ''' </summary>
        Public Overloads Property Ac2IvsColD() As Decimal
            Get
                ' The cell and name both come from Ac2IvsColDColumn, so the lookup and the name
                ' given to GetFieldDec refer to one column.
                Return MyBase.GetFieldDec(MyBase.Item(dt740_012.Ac2IvsColDColumn), dt740_012.Ac2IvsColDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The value is written unchanged to SetField; other IvsCol columns keep their
                ' stored amounts.
                MyBase.SetField(MyBase.Item(dt740_012.Ac2IvsColDColumn), value, dt740_012.Ac2IvsColDColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
