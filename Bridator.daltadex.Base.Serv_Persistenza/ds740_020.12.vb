Partial Public Class ds740_020
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	
    Partial Public Class _740_020Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
		''' <summary>
		''' Every Long amount comes as a pair: a read/write property with the flag fixed to False,
		''' and a read-only overload taking bolNegative. When adding or renaming an amount, point
		''' both at the same column, or the two reads will return different fields.
		''' </summary>
		Public Property C5_ReddFront As Long
            Get
                ' The getter reads the row's current value through the DataRow indexer, keyed by
                ' the column object, and passes it with the column's name to GetFieldlong. The
                ' conversion from the stored object to Long happens inside GetFieldlong, not here.
                Return GetFieldlong(Me(dt740_020.C5_ReddFrontColumn), dt740_020.C5_ReddFrontColumn.ColumnName, False)
            End Get
            Set
                ' Each setter passes the column value and that column's name, both taken from the
                ' same column object. If a copied line has only one of the two changed, the name
                ' sent to SetField will not match the column being written.
                SetField(Me(dt740_020.C5_ReddFrontColumn), Value, dt740_020.C5_ReddFrontColumn.ColumnName)
            End Set
        End Property
		''' <summary>
		''' This read-only overload reads the same column but lets the caller choose the
		''' negative-value flag passed to GetFieldlong. The parameterless getter always passes
		''' False, so C5_ReddFront and C5_ReddFront(False) return the same value. There is no setter
		''' here, so writes always go through the parameterless property.
		''' </summary>
		Public ReadOnly Property C5_ReddFront(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload shares its name with the parameterless property but has a
                ' different parameter list, so VB resolves C5_ReddFront(True) to this read-only
                ' form. An assignment such as row.C5_ReddFront(True) = 5 does not compile, because
                ' there is no setter.
                Return GetFieldlong(Me(dt740_020.C5_ReddFrontColumn), dt740_020.C5_ReddFrontColumn.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' C5_CampIta is its own Long column with the same getter, setter and overload shape.
		''' Nothing in the row links it to the R8_ or R9_ amounts declared in the other part of this
		''' partial class.
		''' </summary>
		Public Property C5_CampIta As Long
            Get
                ' The DataRow indexer reads the row's current version. If the row has been
                ' deleted, the indexer throws before GetFieldlong is reached, so reading any field
                ' of a deleted row fails.
                Return GetFieldlong(Me(dt740_020.C5_CampItaColumn), dt740_020.C5_CampItaColumn.ColumnName, False)
            End Get
            Set
                ' The Set block declares no parameter, so VB supplies the implicit Value typed as
                ' the property, here Long. The full 64-bit value goes to SetField with no range or
                ' sign check.
                SetField(Me(dt740_020.C5_CampItaColumn), Value, dt740_020.C5_CampItaColumn.ColumnName)
            End Set
        End Property
		''' <summary>
		''' Passing False to this overload returns the same value as the plain C5_CampIta getter.
		''' Only a True argument can give a different reading, and that difference is decided by
		''' GetFieldlong.
		''' </summary>
		Public ReadOnly Property C5_CampIta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_CampItaColumn), dt740_020.C5_CampItaColumn.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' Like every Long pair, C5_EsePens names its column six times: twice each in the getter,
		''' the setter and the overload. A column rename has to change all six.
		''' </summary>
		Public Property C5_EsePens As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_EsePensColumn), dt740_020.C5_EsePensColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_EsePensColumn), Value, dt740_020.C5_EsePensColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_EsePens(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_EsePensColumn), dt740_020.C5_EsePensColumn.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' Day counts are Short and read through GetFieldShort, which takes no negative-value flag.
		''' For that reason this field has no bolNegative overload, and neither do the other Short
		''' fields.
		''' </summary>
		Public Property C5_GGTot As Short
            Get
                ' The Short type limits a day count to -32768 through 32767, which is ample for a
                ' value such as 365. GetFieldShort receives only the value and the column name.
                Return GetFieldShort(Me(dt740_020.C5_GGTotColumn), dt740_020.C5_GGTotColumn.ColumnName)
            End Get
            Set
                ' Unlike R8_ReddEsteri or R9_CodPen, this setter checks no code list and shows no
                ' message box. Any Short, including a negative one, is written.
                SetField(Me(dt740_020.C5_GGTotColumn), Value, dt740_020.C5_GGTotColumn.ColumnName)
            End Set
        End Property
		''' <summary>
		''' C5_TotRedd is stored in its own column. This class does not derive it from the other
		''' amounts, so its value is whatever was last assigned through the setter.
		''' </summary>
		Public Property C5_TotRedd As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotReddColumn), dt740_020.C5_TotReddColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_TotReddColumn), Value, dt740_020.C5_TotReddColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_TotRedd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotReddColumn), dt740_020.C5_TotReddColumn.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' C5_TotRiten is also a stored column. Setting R8_Riten or R9_Riten writes only their own
		''' columns, so this total changes only when it is assigned directly.
		''' </summary>
		Public Property C5_TotRiten As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotRitenColumn), dt740_020.C5_TotRitenColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_TotRitenColumn), Value, dt740_020.C5_TotRitenColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_TotRiten(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotRitenColumn), dt740_020.C5_TotRitenColumn.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' C5_CItaLavInd and C5_CItaLavDet are distinct columns with identical accessor shapes and
		''' types. A caller that swaps the two still compiles and puts the amount in the other
		''' column.
		''' </summary>
		Public Property C5_CItaLavInd As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_CItaLavIndColumn), dt740_020.C5_CItaLavIndColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_CItaLavIndColumn), Value, dt740_020.C5_CItaLavIndColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_CItaLavInd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_CItaLavIndColumn), dt740_020.C5_CItaLavIndColumn.ColumnName, bolNegative)
            End Get
        End Property
		Public Property C5_CItaLavDet As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_CItaLavDetColumn), dt740_020.C5_CItaLavDetColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_CItaLavDetColumn), Value, dt740_020.C5_CItaLavDetColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_CItaLavDet(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_CItaLavDetColumn), dt740_020.C5_CItaLavDetColumn.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' C5_CItaPensione and C5_CItaPensioneOrf differ only in their suffix. Each reads and
		''' writes only its own column, so assigning one never changes the other.
		''' </summary>
		Public Property C5_CItaPensione As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_CItaPensioneColumn), dt740_020.C5_CItaPensioneColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_CItaPensioneColumn), Value, dt740_020.C5_CItaPensioneColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_CItaPensione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_CItaPensioneColumn), dt740_020.C5_CItaPensioneColumn.ColumnName, bolNegative)
            End Get
        End Property
		Public Property C5_CItaPensioneOrf As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_CItaPensioneOrfColumn), dt740_020.C5_CItaPensioneOrfColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_CItaPensioneOrfColumn), Value, dt740_020.C5_CItaPensioneOrfColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_CItaPensioneOrf(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_CItaPensioneOrfColumn), dt740_020.C5_CItaPensioneOrfColumn.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' C5_TotAddReg resembles R8_AddReg and R9_ fields only by name; no code here copies one
		''' into the other. A caller that updates a section amount must set this total as well if
		''' the two are to agree.
		''' </summary>
		Public Property C5_TotAddReg As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotAddRegColumn), dt740_020.C5_TotAddRegColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_TotAddRegColumn), Value, dt740_020.C5_TotAddRegColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_TotAddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotAddRegColumn), dt740_020.C5_TotAddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
		Public Property C5_TotAcc As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotAccColumn), dt740_020.C5_TotAccColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_TotAccColumn), Value, dt740_020.C5_TotAccColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_TotAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotAccColumn), dt740_020.C5_TotAccColumn.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' C5_TotAcc, C5_TotSaldoAddCom and C5_TotAccCor all keep the Long pair pattern. Each can
		''' be read with the fixed False flag or with a flag the caller chooses, but written only
		''' through the parameterless form.
		''' </summary>
		Public Property C5_TotSaldoAddCom As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotSaldoAddComColumn), dt740_020.C5_TotSaldoAddComColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_TotSaldoAddComColumn), Value, dt740_020.C5_TotSaldoAddComColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_TotSaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotSaldoAddComColumn), dt740_020.C5_TotSaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
		Public Property C5_TotAccCor As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotAccCorColumn), dt740_020.C5_TotAccCorColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_TotAccCorColumn), Value, dt740_020.C5_TotAccCorColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_TotAccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotAccCorColumn), dt740_020.C5_TotAccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' C5_RITA, C5_Tra391, C5_RedLav721 and C5_Bonus723 reuse the suffixes of R8_ fields but
		''' are separate members over separate columns. Because both partial files declare members
		''' of the same row class, a repeated name with the same signature would be a compile error.
		''' </summary>
		Public Property C5_RITA As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_RITAColumn), dt740_020.C5_RITAColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_RITAColumn), Value, dt740_020.C5_RITAColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_RITAColumn), dt740_020.C5_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' C5_Tra391 is a free Long amount, while R8_CodTra390 in the other file is a coded Short.
		''' Only R8_CodTra390 is checked against an allowed list before it is written.
		''' </summary>
		Public Property C5_Tra391 As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_Tra391Column), dt740_020.C5_Tra391Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_Tra391Column), Value, dt740_020.C5_Tra391Column.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_Tra391Column), dt740_020.C5_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' By default C5_TotQuoReddEse is read with the flag set to False. A caller that needs the
		''' other reading must call the overload explicitly, for example C5_TotQuoReddEse(True).
		''' </summary>
		Public Property C5_TotQuoReddEse As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotQuoReddEseColumn), dt740_020.C5_TotQuoReddEseColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_TotQuoReddEseColumn), Value, dt740_020.C5_TotQuoReddEseColumn.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_TotQuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotQuoReddEseColumn), dt740_020.C5_TotQuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' C5_TotEse463 is stored like the other totals. Writing R8_Ese463 in the other file leaves
		''' this column unchanged.
		''' </summary>
		Public Property C5_TotEse463 As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotEse463Column), dt740_020.C5_TotEse463Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_TotEse463Column), Value, dt740_020.C5_TotEse463Column.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_TotEse463(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_TotEse463Column), dt740_020.C5_TotEse463Column.ColumnName, bolNegative)
            End Get
        End Property
		Public Property C5_RedLav721 As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_RedLav721Column), dt740_020.C5_RedLav721Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_RedLav721Column), Value, dt740_020.C5_RedLav721Column.ColumnName)
            End Set
        End Property
		''' <summary>
		''' The flagged read of C5_RedLav721 uses the same column as the read/write property, so
		''' C5_RedLav721(False) and C5_RedLav721 always agree.
		''' </summary>
		Public ReadOnly Property C5_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_RedLav721Column), dt740_020.C5_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
		Public Property C5_Bonus723 As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_Bonus723Column), dt740_020.C5_Bonus723Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_020.C5_Bonus723Column), Value, dt740_020.C5_Bonus723Column.ColumnName)
            End Set
        End Property
		Public ReadOnly Property C5_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C5_Bonus723Column), dt740_020.C5_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
		''' <summary>
		''' Like C5_GGTot, this is a Short read with GetFieldShort. Unlike C5_Bonus723 above it, it
		''' has only the read/write property and no flagged read.
		''' </summary>
		Public Property C5_GGBonus726 As Short
            Get
                ' No code here ties this day count to C5_Bonus723, so a count of 0 can be stored
                ' next to a nonzero bonus amount, and the reverse.
                Return GetFieldShort(Me(dt740_020.C5_GGBonus726Column), dt740_020.C5_GGBonus726Column.ColumnName)
            End Get
            Set
                ' Any Short is accepted and written through SetField with the column's own name.
                ' No check ties it to C5_GGTot.
                SetField(Me(dt740_020.C5_GGBonus726Column), Value, dt740_020.C5_GGBonus726Column.ColumnName)
            End Set
        End Property
		''' <summary>
		''' The C6_ day fields follow the same Short pattern as the C5_ day fields, with a single
		''' read/write property and no negative-value flag.
		''' </summary>
		Public Property C6_GiorniDip As Short
            Get
                Return GetFieldShort(Me(dt740_020.C6_GiorniDipColumn), dt740_020.C6_GiorniDipColumn.ColumnName)
            End Get
            Set
                ' This setter does not limit the value to a calendar year, so 400 or -1 is stored
                ' as given. Any range rule has to be applied by the caller before assigning.
                SetField(Me(dt740_020.C6_GiorniDipColumn), Value, dt740_020.C6_GiorniDipColumn.ColumnName)
            End Set
        End Property
		''' <summary>
		''' C6_GiorniPens reads and writes its own column, like C6_GiorniDip. The row keeps no sum
		''' or cross-check between the two day counts, and nothing here checks them against
		''' C5_GGTot.
		''' </summary>
		Public Property C6_GiorniPens As Short
            Get
                Return GetFieldShort(Me(dt740_020.C6_GiorniPensColumn), dt740_020.C6_GiorniPensColumn.ColumnName)
            End Get
            Set
                ' The implicit Value is a Short here, so an out-of-range Integer from a caller
                ' fails at the conversion to Short before SetField is called.
                SetField(Me(dt740_020.C6_GiorniPensColumn), Value, dt740_020.C6_GiorniPensColumn.ColumnName)
            End Set
        End Property
	End Class

End Class
