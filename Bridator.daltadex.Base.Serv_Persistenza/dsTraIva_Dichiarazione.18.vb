Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _IVA_088Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' All properties follow one shape. The getter hands the raw cell value and the column name
        ''' to a base-class converter. The setter hands the current cell value, the new value and
        ''' the column name to SetField. A new field needs the same shape with its matching column
        ''' from the table.
        ''' </summary>
        Public Property Comp_VS() As String
            Get
                ' Indexing the row by column reads its current version, so on a row already marked
                ' Deleted this raises DeletedRowInaccessibleException before the converter runs.
                Return Me.GetFieldString(Me(Me.dtIVA_088.Comp_VSColumn), Me.dtIVA_088.Comp_VSColumn.ColumnName)
            End Get
            Set
                ' The old value is read with the same indexer before SetField is called, so a
                ' write to a Deleted row fails the same way a read does.
                Me.SetField(Me(Me.dtIVA_088.Comp_VSColumn), value, Me.dtIVA_088.Comp_VSColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each property reaches its cell through a column object, not through its place in the
        ''' class. The order of declaration here, such as Comp_VX after Comp_VZ, has no effect on
        ''' the table's column order or on which cell a property reads.
        ''' </summary>
        Public Property Comp_VV() As String
            Get
                ' The cell is looked up by the DataColumn object, not by its name, so the lookup
                ' still works if ColumnName changes at run time. Only the name handed to the
                ' converter follows such a change, because ColumnName is read again on every call.
                Return Me.GetFieldString(Me(Me.dtIVA_088.Comp_VVColumn), Me.dtIVA_088.Comp_VVColumn.ColumnName)
            End Get
            Set
                ' Under Option Strict Off, callers may assign other types here, and they become
                ' String before the setter body runs: 12 arrives as "12" and True arrives as
                ' "True".
                Me.SetField(Me(Me.dtIVA_088.Comp_VVColumn), value, Me.dtIVA_088.Comp_VVColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VW() As String
            Get
                ' The DataRow indexer checks that the column belongs to this row's own table. A
                ' column from any other table, even one with the same name, makes the read throw
                ' ArgumentException before GetFieldString is reached.
                Return Me.GetFieldString(Me(Me.dtIVA_088.Comp_VWColumn), Me.dtIVA_088.Comp_VWColumn.ColumnName)
            End Get
            Set
                ' A Double assigned here is turned into text using the current culture, so 1.5
                ' arrives as "1,5" where the comma is the decimal separator. Code that later
                ' parses these strings has to use the same culture.
                Me.SetField(Me(Me.dtIVA_088.Comp_VWColumn), value, Me.dtIVA_088.Comp_VWColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VY() As String
            Get
                ' The indexer returns the cell as Object, so its stored type is not checked here.
                ' The String result is whatever GetFieldString makes of that object.
                Return Me.GetFieldString(Me(Me.dtIVA_088.Comp_VYColumn), Me.dtIVA_088.Comp_VYColumn.ColumnName)
            End Get
            Set
                ' Each setter writes only its own column, so setting several Comp_ fields takes
                ' one call each. If one call fails part way through, the fields assigned before it
                ' keep their new values.
                Me.SetField(Me(Me.dtIVA_088.Comp_VYColumn), value, Me.dtIVA_088.Comp_VYColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VZ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.Comp_VZColumn), Me.dtIVA_088.Comp_VZColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.Comp_VZColumn), value, Me.dtIVA_088.Comp_VZColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VX() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.Comp_VXColumn), Me.dtIVA_088.Comp_VXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.Comp_VXColumn), value, Me.dtIVA_088.Comp_VXColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VT() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.Comp_VTColumn), Me.dtIVA_088.Comp_VTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.Comp_VTColumn), value, Me.dtIVA_088.Comp_VTColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VP() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.Comp_VPColumn), Me.dtIVA_088.Comp_VPColumn.ColumnName)
            End Get
            Set
                ' A value equal to the current one still goes to SetField, because this property
                ' does not compare the two first.
                Me.SetField(Me(Me.dtIVA_088.Comp_VPColumn), value, Me.dtIVA_088.Comp_VPColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The _Int suffix does not change the type: these four properties are Strings read through
        ''' GetFieldString, so no numeric conversion happens for them in this row.
        ''' </summary>
        Public Property CompA_Int() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompA_IntColumn), Me.dtIVA_088.CompA_IntColumn.ColumnName)
            End Get
            Set
                ' Under Option Strict Off, assigning the number 7 stores "7" with no padding.
                ' Where fixed-width text is expected, callers must format the value themselves
                ' before assigning it.
                Me.SetField(Me(Me.dtIVA_088.CompA_IntColumn), value, Me.dtIVA_088.CompA_IntColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompE_Int() As String
            Get
                ' These values are compared as text, so "10" sorts before "9". Numeric order only
                ' holds if callers convert the strings first.
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompE_IntColumn), Me.dtIVA_088.CompE_IntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompE_IntColumn), value, Me.dtIVA_088.CompE_IntColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompF_Int() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompF_IntColumn), Me.dtIVA_088.CompF_IntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompF_IntColumn), value, Me.dtIVA_088.CompF_IntColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompK_Int() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompK_IntColumn), Me.dtIVA_088.CompK_IntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompK_IntColumn), value, Me.dtIVA_088.CompK_IntColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict Off, callers may assign Integer or String values to the Short
        ''' properties, and Visual Basic narrows them at run time. 12 or "12" becomes 12, 40000 is
        ''' above the Short limit of 32767 and throws OverflowException, and "abc" throws
        ''' InvalidCastException. Assigning Nothing stores 0, because Short is a value type.
        ''' </summary>
        Public Property TotModIva() As Short
            Get
                ' A Short cannot hold Nothing, so this getter alone cannot tell an empty cell from
                ' a number. Callers who need that distinction can test the cell with IsNull on
                ' TotModIvaColumn.
                Return Me.GetFieldShort(Me(Me.dtIVA_088.TotModIvaColumn), Me.dtIVA_088.TotModIvaColumn.ColumnName)
            End Get
            Set
                ' Fractional input is rounded to a whole number before it is stored, with ties
                ' going to the even number: 2.5 becomes 2, 3.5 becomes 4 and 2.6 becomes 3.
                Me.SetField(Me(Me.dtIVA_088.TotModIvaColumn), value, Me.dtIVA_088.TotModIvaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumPrivacy() As Short
            Get
                ' The property type accepts negative numbers down to -32768, and this property
                ' adds no range or sign check of its own.
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumPrivacyColumn), Me.dtIVA_088.NumPrivacyColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.NumPrivacyColumn), value, Me.dtIVA_088.NumPrivacyColumn.ColumnName)
            End Set
        End Property
        
        Public Property Num26PR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.Num26PRColumn), Me.dtIVA_088.Num26PRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.Num26PRColumn), value, Me.dtIVA_088.Num26PRColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumDistS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumDistSColumn), Me.dtIVA_088.NumDistSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.NumDistSColumn), value, Me.dtIVA_088.NumDistSColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumATot is stored in its own column; nothing in this class derives it from the other
        ''' counts.
        ''' </summary>
        Public Property NumATot() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumATotColumn), Me.dtIVA_088.NumATotColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.NumATotColumn), value, Me.dtIVA_088.NumATotColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumD1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumD1Column), Me.dtIVA_088.NumD1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.NumD1Column), value, Me.dtIVA_088.NumD1Column.ColumnName)
            End Set
        End Property
        
        Public Property NumD2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumD2Column), Me.dtIVA_088.NumD2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.NumD2Column), value, Me.dtIVA_088.NumD2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumDTot is not computed from NumD1 and NumD2 here. If the total must agree with them, a
        ''' caller changing either count has to update it as well.
        ''' </summary>
        Public Property NumDTot() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumDTotColumn), Me.dtIVA_088.NumDTotColumn.ColumnName)
            End Get
            Set
                ' If a caller builds the total as NumD1 + NumD2, Visual Basic adds two Shorts as a
                ' Short. So 20000 + 20000 throws OverflowException before this setter runs, unless
                ' integer overflow checks are turned off for the project.
                Me.SetField(Me(Me.dtIVA_088.NumDTotColumn), value, Me.dtIVA_088.NumDTotColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumProF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumProFColumn), Me.dtIVA_088.NumProFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.NumProFColumn), value, Me.dtIVA_088.NumProFColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumModBase() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumModBaseColumn), Me.dtIVA_088.NumModBaseColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.NumModBaseColumn), value, Me.dtIVA_088.NumModBaseColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumModAgg() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumModAggColumn), Me.dtIVA_088.NumModAggColumn.ColumnName)
            End Get
            Set
                ' An Enum value can also be assigned under Option Strict Off and is stored as its
                ' underlying number, as long as that number fits in a Short.
                Me.SetField(Me(Me.dtIVA_088.NumModAggColumn), value, Me.dtIVA_088.NumModAggColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumNColumn), Me.dtIVA_088.NumNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.NumNColumn), value, Me.dtIVA_088.NumNColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumVG_1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumVG_1Column), Me.dtIVA_088.NumVG_1Column.ColumnName)
            End Get
            Set
                ' Under Option Strict Off, assigning a Boolean stores -1 for True and 0 for False,
                ' because that is how Visual Basic converts Boolean to Short.
                Me.SetField(Me(Me.dtIVA_088.NumVG_1Column), value, Me.dtIVA_088.NumVG_1Column.ColumnName)
            End Set
        End Property
        
        Public Property NumVG_2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumVG_2Column), Me.dtIVA_088.NumVG_2Column.ColumnName)
            End Get
            Set
                ' A compound statement such as NumVG_2 -= 1 runs the getter and then the setter.
                ' It therefore reads the cell twice (once in each accessor) and writes it once.
                Me.SetField(Me(Me.dtIVA_088.NumVG_2Column), value, Me.dtIVA_088.NumVG_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumVG is likewise independent of NumVG_1 and NumVG_2 within this class.
        ''' </summary>
        Public Property NumVG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumVGColumn), Me.dtIVA_088.NumVGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.NumVGColumn), value, Me.dtIVA_088.NumVGColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumVP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumVPColumn), Me.dtIVA_088.NumVPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.NumVPColumn), value, Me.dtIVA_088.NumVPColumn.ColumnName)
            End Set
        End Property
        
        Public Property VarRegime() As Short
            Get
                ' Passing this property ByRef to a method makes Visual Basic copy it into a
                ' temporary and write the temporary back through the setter when the call returns.
                ' The setter runs even if the method left the value unchanged.
                Return Me.GetFieldShort(Me(Me.dtIVA_088.VarRegimeColumn), Me.dtIVA_088.VarRegimeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.VarRegimeColumn), value, Me.dtIVA_088.VarRegimeColumn.ColumnName)
            End Set
        End Property
        
        Public Property VersTrimMen() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.VersTrimMenColumn), Me.dtIVA_088.VersTrimMenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.VersTrimMenColumn), value, Me.dtIVA_088.VersTrimMenColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The String properties pass a Nothing value on to SetField as it is, unlike the Short
        ''' ones, which turn Nothing into 0 before SetField sees it.
        ''' </summary>
        Public Property Ricalcolo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RicalcoloColumn), Me.dtIVA_088.RicalcoloColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RicalcoloColumn), value, Me.dtIVA_088.RicalcoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoStampa() As String
            Get
                ' In Visual Basic, comparing this result with = treats Nothing and an empty string
                ' as equal, so If row.TipoStampa = "" is true in both cases.
                Return Me.GetFieldString(Me(Me.dtIVA_088.TipoStampaColumn), Me.dtIVA_088.TipoStampaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.TipoStampaColumn), value, Me.dtIVA_088.TipoStampaColumn.ColumnName)
            End Set
        End Property
        
        Public Property DisplaySt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DisplayStColumn), Me.dtIVA_088.DisplayStColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DisplayStColumn), value, Me.dtIVA_088.DisplayStColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarOmn() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DatVarOmnColumn), Me.dtIVA_088.DatVarOmnColumn.ColumnName)
            End Get
            Set
                ' Under Option Strict Off, assigning a Date here stores its text in the current
                ' culture's short date format, with only the date part when the time is midnight.
                ' The stored text therefore depends on the machine's regional settings.
                Me.SetField(Me(Me.dtIVA_088.DatVarOmnColumn), value, Me.dtIVA_088.DatVarOmnColumn.ColumnName)
            End Set
        End Property
        
        Public Property VistoConf() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.VistoConfColumn), Me.dtIVA_088.VistoConfColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.VistoConfColumn), value, Me.dtIVA_088.VistoConfColumn.ColumnName)
            End Set
        End Property
        
        Public Property DichPrinc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichPrincColumn), Me.dtIVA_088.DichPrincColumn.ColumnName)
            End Get
            Set
                ' As in every setter of this class, the write goes only through SetField and the
                ' cell is never assigned directly. Whatever SetField does therefore applies to
                ' every field alike.
                Me.SetField(Me(Me.dtIVA_088.DichPrincColumn), value, Me.dtIVA_088.DichPrincColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
