' Gives each row of the ds740_280 dataset typed Long access to its columns, with one named
' property per column. Every getter takes the column object from the row's dt740_280 member, reads
' the raw cell through Me.Item, and hands that cell with the column's name to the inherited
' GetFieldlong. Every setter hands the current cell, the new value and the column name to the
' inherited SetField. Each column has two readers: a read-write property that always passes False
' as the third GetFieldlong argument, and a read-only overload that forwards the caller's
' bolNegative flag instead. The row class declares no fields of its own, so every value passes
' through Me.Item and those two inherited helpers.
Partial Public Class ds740_280
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_280Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This is the read-write accessor for the AltriProv column. Reading it always passes False
        ''' to GetFieldlong, so code that needs the flag set must call the overload below. Writing
        ''' has no flagged form.
        ''' </summary>
        Public Property AltriProv() As Long
            Get
                ' Me.Item is indexed with the column object rather than its name. ColumnName
                ' reaches GetFieldlong only as a separate argument alongside the cell value.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AltriProvColumn), Me.dt740_280.AltriProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's present value first, the new Value second and the
                ' column name third. Keep this argument order when adding a column in the same
                ' pattern.
                Me.SetField(Me.Item(Me.dt740_280.AltriProvColumn), Value, Me.dt740_280.AltriProvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic allows properties to be overloaded by parameter list, so AltriProv and
        ''' AltriProv(flag) coexist. This overload is ReadOnly, so assignments must use the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property AltriProv(ByVal bolNegative As Boolean) As Long
            Get
                ' Apart from the flag, this is the same call as the parameterless getter. For
                ' example, AltriProv(False) makes exactly the call that AltriProv makes, so both
                ' return the same value.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AltriProvColumn), Me.dt740_280.AltriProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The same three-accessor pattern is repeated for AltriProvPosTot. Renaming its column
        ''' means editing all six AltriProvPosTotColumn references in the get, the set and the
        ''' flagged get.
        ''' </summary>
        Public Property AltriProvPosTot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AltriProvPosTotColumn), Me.dt740_280.AltriProvPosTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter does no range or sign check on Value. Whatever SetField does is the
                ' only handling a written value gets.
                Me.SetField(Me.Item(Me.dt740_280.AltriProvPosTotColumn), Value, Me.dt740_280.AltriProvPosTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriProvPosTot(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here differs from AltriProvPosTot only in the third argument given
                ' to GetFieldlong.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AltriProvPosTotColumn), Me.dt740_280.AltriProvPosTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EsIniOpere and RimFinOpere are read and written independently. Nothing in this row ties
        ''' one value to the other, so any relation between them is up to the callers.
        ''' </summary>
        Public Property EsIniOpere() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.EsIniOpereColumn), Me.dt740_280.EsIniOpereColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.EsIniOpereColumn), Value, Me.dt740_280.EsIniOpereColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged reader for EsIniOpere; with bolNegative False it matches the plain
        ''' property.
        ''' </summary>
        Public ReadOnly Property EsIniOpere(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.EsIniOpereColumn), Me.dt740_280.EsIniOpereColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writing RimFinOpere changes only its own cell, with no effect on EsIniOpere or on any
        ''' other column.
        ''' </summary>
        Public Property RimFinOpere() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.RimFinOpereColumn), Me.dt740_280.RimFinOpereColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.RimFinOpereColumn), Value, Me.dt740_280.RimFinOpereColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only flagged form of RimFinOpere has no setter counterpart.
        ''' </summary>
        Public ReadOnly Property RimFinOpere(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.RimFinOpereColumn), Me.dt740_280.RimFinOpereColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EsIniMerci_TotTot, EsIniMerci_Tot and EsIniMerci_Min are separate columns. Setting one
        ''' here never updates the others, so a caller that needs them to agree must set each one
        ''' itself.
        ''' </summary>
        Public Property EsIniMerci_TotTot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.EsIniMerci_TotTotColumn), Me.dt740_280.EsIniMerci_TotTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.EsIniMerci_TotTotColumn), Value, Me.dt740_280.EsIniMerci_TotTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsIniMerci_TotTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.EsIniMerci_TotTotColumn), Me.dt740_280.EsIniMerci_TotTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EsIniMerci_Tot is accessed through its own column object, separate from
        ''' EsIniMerci_TotTot despite the similar name. Mixing up the two Column references would
        ''' silently read or write the wrong cell.
        ''' </summary>
        Public Property EsIniMerci_Tot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.EsIniMerci_TotColumn), Me.dt740_280.EsIniMerci_TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.EsIniMerci_TotColumn), Value, Me.dt740_280.EsIniMerci_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsIniMerci_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.EsIniMerci_TotColumn), Me.dt740_280.EsIniMerci_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RimFinMerci_Tot belongs to the same kind of group as the EsIniMerci columns. Its setter
        ''' affects neither RimFinMerci_TotTot nor RimFinMerci_Min.
        ''' </summary>
        Public Property RimFinMerci_Tot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.RimFinMerci_TotColumn), Me.dt740_280.RimFinMerci_TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.RimFinMerci_TotColumn), Value, Me.dt740_280.RimFinMerci_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RimFinMerci_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.RimFinMerci_TotColumn), Me.dt740_280.RimFinMerci_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeAcqServiziCalc is stored like any other column. The row does not compute it, so it
        ''' holds whatever was last written through the setter or loaded into the cell.
        ''' </summary>
        Public Property SpeAcqServiziCalc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.SpeAcqServiziCalcColumn), Me.dt740_280.SpeAcqServiziCalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.SpeAcqServiziCalcColumn), Value, Me.dt740_280.SpeAcqServiziCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeAcqServiziCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.SpeAcqServiziCalcColumn), Me.dt740_280.SpeAcqServiziCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EsIniMerci_Min follows the same pattern. A copy-paste slip in the Column name here would
        ''' go unnoticed by the compiler if the wrong column also exists.
        ''' </summary>
        Public Property EsIniMerci_Min() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.EsIniMerci_MinColumn), Me.dt740_280.EsIniMerci_MinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.EsIniMerci_MinColumn), Value, Me.dt740_280.EsIniMerci_MinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsIniMerci_Min(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.EsIniMerci_MinColumn), Me.dt740_280.EsIniMerci_MinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RimFinMerci_TotTot is not recalculated from RimFinMerci_Tot or RimFinMerci_Min anywhere
        ''' in this class.
        ''' </summary>
        Public Property RimFinMerci_TotTot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.RimFinMerci_TotTotColumn), Me.dt740_280.RimFinMerci_TotTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.RimFinMerci_TotTotColumn), Value, Me.dt740_280.RimFinMerci_TotTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RimFinMerci_TotTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.RimFinMerci_TotTotColumn), Me.dt740_280.RimFinMerci_TotTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RimFinMerci_Min reads and writes only its own cell.
        ''' </summary>
        Public Property RimFinMerci_Min() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.RimFinMerci_MinColumn), Me.dt740_280.RimFinMerci_MinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.RimFinMerci_MinColumn), Value, Me.dt740_280.RimFinMerci_MinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RimFinMerci_Min(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.RimFinMerci_MinColumn), Me.dt740_280.RimFinMerci_MinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotCostiMaterie is not derived here from the stock or purchase columns above. Reading it
        ''' returns the stored cell as converted by GetFieldlong.
        ''' </summary>
        Public Property TotCostiMaterie() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.TotCostiMaterieColumn), Me.dt740_280.TotCostiMaterieColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.TotCostiMaterieColumn), Value, Me.dt740_280.TotCostiMaterieColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCostiMaterie(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.TotCostiMaterieColumn), Me.dt740_280.TotCostiMaterieColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltriCostiServCalc, like SpeAcqServiziCalc, is a plain stored value despite its suffix.
        ''' Any calculation that fills it happens outside this row class.
        ''' </summary>
        Public Property AltriCostiServCalc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AltriCostiServCalcColumn), Me.dt740_280.AltriCostiServCalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.AltriCostiServCalcColumn), Value, Me.dt740_280.AltriCostiServCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriCostiServCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AltriCostiServCalcColumn), Me.dt740_280.AltriCostiServCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CostoGodi uses the standard pair: a read-write property with the flag fixed at False,
        ''' plus a read-only flagged overload.
        ''' </summary>
        Public Property CostoGodi() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.CostoGodiColumn), Me.dt740_280.CostoGodiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.CostoGodiColumn), Value, Me.dt740_280.CostoGodiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostoGodi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.CostoGodiColumn), Me.dt740_280.CostoGodiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Assigning SpeseLavDip passes the old and new values to SetField together with the column
        ''' name.
        ''' </summary>
        Public Property SpeseLavDip() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.SpeseLavDipColumn), Me.dt740_280.SpeseLavDipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.SpeseLavDipColumn), Value, Me.dt740_280.SpeseLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.SpeseLavDipColumn), Me.dt740_280.SpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' QuoAmmSpe has no special handling. Both getters differ only in the bolNegative argument.
        ''' </summary>
        Public Property QuoAmmSpe() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.QuoAmmSpeColumn), Me.dt740_280.QuoAmmSpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.QuoAmmSpeColumn), Value, Me.dt740_280.QuoAmmSpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoAmmSpe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.QuoAmmSpeColumn), Me.dt740_280.QuoAmmSpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accantonamenti_Tot and Accantonamenti_Ind are independent columns. Writing either one
        ''' leaves the other unchanged.
        ''' </summary>
        Public Property Accantonamenti_Tot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.Accantonamenti_TotColumn), Me.dt740_280.Accantonamenti_TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.Accantonamenti_TotColumn), Value, Me.dt740_280.Accantonamenti_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Accantonamenti_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.Accantonamenti_TotColumn), Me.dt740_280.Accantonamenti_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with every column here, the column object comes from dt740_280 on each access rather
        ''' than being cached in the row.
        ''' </summary>
        Public Property Accantonamenti_Ind() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.Accantonamenti_IndColumn), Me.dt740_280.Accantonamenti_IndColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.Accantonamenti_IndColumn), Value, Me.dt740_280.Accantonamenti_IndColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Accantonamenti_Ind(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.Accantonamenti_IndColumn), Me.dt740_280.Accantonamenti_IndColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' OneriDiversi follows the same get, set and flagged-get layout as the preceding columns.
        ''' </summary>
        Public Property OneriDiversi() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.OneriDiversiColumn), Me.dt740_280.OneriDiversiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.OneriDiversiColumn), Value, Me.dt740_280.OneriDiversiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OneriDiversi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.OneriDiversiColumn), Me.dt740_280.OneriDiversiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GestioneFinCalc and InteressiFinCalc are stored rather than computed by this row. Their
        ''' values come only from the setters or from data loaded into the cells.
        ''' </summary>
        Public Property GestioneFinCalc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.GestioneFinCalcColumn), Me.dt740_280.GestioneFinCalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.GestioneFinCalcColumn), Value, Me.dt740_280.GestioneFinCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GestioneFinCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.GestioneFinCalcColumn), Me.dt740_280.GestioneFinCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The flagged overload below lets callers read InteressiFinCalc with bolNegative set,
        ''' which the plain property never does.
        ''' </summary>
        Public Property InteressiFinCalc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.InteressiFinCalcColumn), Me.dt740_280.InteressiFinCalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.InteressiFinCalcColumn), Value, Me.dt740_280.InteressiFinCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property InteressiFinCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.InteressiFinCalcColumn), Me.dt740_280.InteressiFinCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ValBeniStr is the last column exposed by this row type. A new column added to dt740_280
        ''' gets no typed access until a matching trio of accessors is written here.
        ''' </summary>
        Public Property ValBeniStr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.ValBeniStrColumn), Me.dt740_280.ValBeniStrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_280.ValBeniStrColumn), Value, Me.dt740_280.ValBeniStrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValBeniStr(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged reader for ValBeniStr forwards bolNegative unchanged to
                ' GetFieldlong, like every other flagged overload in the class.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.ValBeniStrColumn), Me.dt740_280.ValBeniStrColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
