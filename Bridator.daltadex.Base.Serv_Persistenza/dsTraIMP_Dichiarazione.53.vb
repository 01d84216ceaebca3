' Gives each row of the IMP_280 table typed Long access to its amount columns. Nearly every column
' has two members. The first is a read/write property: its getter calls GetFieldlong with the flag
' False, and its setter hands the current cell and the new value to SetField. The second is a
' read-only overload taking bolNegative, which passes that flag into the same GetFieldlong call.
' Every accessor first fetches its DataColumn from dtIMP_280 and uses that one object both to
' index the row and to supply the column name, so the cell and the name always match. The
' accessors keep no state and need no call order.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase


    Partial Public Class _IMP_280Row
        Inherits DataRowBase


        '''<summary>
        '''Restituisce il valore della colonna SpeTrasf.
        '''</summary>
        Public ReadOnly Property SpeTrasf(ByVal bolNegative As Boolean) As Long
            Get
                ' The column is looked up again on every read rather than cached in a field, so
                ' the accessor always uses whatever column dtIMP_280 exposes at the moment of the
                ' call.
                Dim dcColumn As DataColumn = Me.dtIMP_280.SpeTrasfColumn
                ' SpeTrasf is the one column here offered only in the flagged form, so every
                ' caller must state bolNegative explicitly. The raw cell, the column's own name
                ' and the flag reach GetFieldlong unchanged, and all conversion to Long happens
                ' there.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Restituisce/setta il valore della colonna ImpIndirEsCorr.
        '''</summary>

        Public Property ImpIndirEsCorr() As Long

            Get
                ' The name passed on is read from the DataColumn rather than typed as a literal,
                ' so the property name and the column name may differ without the two drifting
                ' apart.
                Dim dcColumn As DataColumn = Me.dtIMP_280.ImpIndirEsCorrColumn
                ' With the flag fixed to False, reading ImpIndirEsCorr gives the same call as
                ' ImpIndirEsCorr(False): the same cell, the same column name and False. The two
                ' forms can therefore only differ when a caller passes True.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                ' The setter looks up the same column as the getter, so a write and a later read
                ' address the same cell of this row.
                Dim dcColumn As DataColumn = Me.dtIMP_280.ImpIndirEsCorrColumn
                ' SetField receives the current cell content first, the new Long second and the
                ' column name last. No range or sign check happens before it, so zero, negative
                ' amounts and Long.MinValue all reach SetField exactly as given.
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna ImpIndirEsCorr.
        '''</summary>
        Public ReadOnly Property ImpIndirEsCorr(ByVal bolNegative As Boolean) As Long
            Get
                ' VB accepts both ImpIndirEsCorr() and ImpIndirEsCorr(Boolean) because their
                ' parameter lists differ. A call with no argument binds to the read/write form,
                ' while one with a Boolean binds to this read-only form.
                Dim dcColumn As DataColumn = Me.dtIMP_280.ImpIndirEsCorrColumn
                ' Because this overload is ReadOnly, an assignment such as
                ' row.ImpIndirEsCorr(True) = 5 does not compile, and writes must go through the
                ' parameterless property.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property



        '''<summary>
        '''Restituisce/setta il valore della colonna IMU_IRAP_Ded.
        '''</summary>
        Public Property IMU_IRAP_Ded() As Long
            Get
                ' IMU_IRAP_Ded repeats the ImpIndirEsCorr pattern; only the column member fetched
                ' from dtIMP_280 changes.
                Dim dcColumn As DataColumn = Me.dtIMP_280.IMU_IRAP_DedColumn
                ' Empty or null cell contents are not tested here, so whatever GetFieldlong
                ' returns for such a cell is what callers of IMU_IRAP_Ded see.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.IMU_IRAP_DedColumn
                ' The Long argument passes to SetField unchanged, so any rounding or scaling of
                ' the amount must already have been done by the caller.
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna IMU_IRAP_Ded.
        '''</summary>
        Public ReadOnly Property IMU_IRAP_Ded(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.IMU_IRAP_DedColumn
                ' Example: row.IMU_IRAP_Ded(True) differs from row.IMU_IRAP_Ded only in the third
                ' argument, True instead of False. The cell and column name are the same.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        '''Restituisce/setta il valore della colonna DedAuto.
        '''</summary>
        Public Property DedAuto() As Long
            Get
                ' DedAuto's getter, like every parameterless getter in this class, hard-codes
                ' False as the third argument.
                Dim dcColumn As DataColumn = Me.dtIMP_280.DedAutoColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.DedAutoColumn
                ' Assigning row.DedAuto = 0 still calls SetField; the setter does not skip writes
                ' when the value is zero or unchanged.
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna DedAuto.
        '''</summary>
        Public ReadOnly Property DedAuto(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.DedAutoColumn
                ' The flagged DedAuto read does not depend on any earlier write through the
                ' setter, and it can be called at any time without setup.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        '''Restituisce/setta il valore della colonna CostiEsCorr.
        '''</summary>
        Public Property CostiEsCorr() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.CostiEsCorrColumn
                ' CostiEsCorr is read straight from the row's current cell on each access, so two
                ' reads around a SetField call can return different values.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.CostiEsCorrColumn
                ' The getter and setter share no local state; each fetches the column separately,
                ' so changing the column one uses without the other would split reads and writes
                ' across different cells.
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna CostiEsCorr.
        '''</summary>
        Public ReadOnly Property CostiEsCorr(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.CostiEsCorrColumn
                ' Passing bolNegative through here keeps all sign handling for CostiEsCorr inside
                ' GetFieldlong rather than in this row class.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Restituisce/setta il valore della colonna DivInded.
        '''</summary>
        Public Property DivInded() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.DivIndedColumn
                ' DivInded is read with the same three-argument call shape as every other column,
                ' which keeps these members interchangeable when new columns are added.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.DivIndedColumn
                ' Indexing with the DataColumn object rather than its name gives SetField the cell
                ' of exactly the column obtained above.
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna DivInded.
        '''</summary>
        Public ReadOnly Property DivInded(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.DivIndedColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        '''Restituisce/setta il valore della colonna DivBlackList_Ind.
        '''</summary>
        Public Property DivBlackList_Ind() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.DivBlackList_IndColumn
                ' DivBlackList_Ind reads its value with the flag False, the same as every
                ' parameterless getter in this row class.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.DivBlackList_IndColumn
                ' New columns follow this template: fetch the column from dtIMP_280, then pass the
                ' cell, the value and the column's name to SetField in that order.
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna DivBlackList_Ind.
        '''</summary>
        Public ReadOnly Property DivBlackList_Ind(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.DivBlackList_IndColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Restituisce/setta il valore della colonna Ind_RicAltro.
        '''</summary>
        Public Property Ind_RicAltro() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.Ind_RicAltroColumn
                ' Ind_RicAltro, like every accessor here, returns Long, so the stored amount is
                ' exposed without a fractional part whatever the underlying cell type.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.Ind_RicAltroColumn
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna Ind_RicAltro.
        '''</summary>
        Public ReadOnly Property Ind_RicAltro(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.Ind_RicAltroColumn
                ' Only the flag distinguishes this call from the getter above it; the column and
                ' cell are identical.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Restituisce/setta il valore della colonna Ind_RicRemTit.
        '''</summary>
        Public Property Ind_RicRemTit() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.Ind_RicRemTitColumn
                ' Ind_RicRemTit is read from the live row, so the returned value reflects any edit
                ' already applied to this row's cell.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.Ind_RicRemTitColumn
                ' Writes to Ind_RicRemTit go through SetField just like every other column, so any
                ' change tracking or validation applies uniformly there.
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna Ind_RicRemTit.
        '''</summary>
        Public ReadOnly Property Ind_RicRemTit(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.Ind_RicRemTitColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Restituisce/setta il valore della colonna IntPass_Ind.
        '''</summary>
        Public Property IntPass_Ind() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.IntPass_IndColumn
                ' IntPass_Ind uses the same lookup-then-read sequence; the column reference is
                ' local and is dropped when the getter returns.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.IntPass_IndColumn
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna IntPass_Ind.
        '''</summary>
        Public ReadOnly Property IntPass_Ind(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.IntPass_IndColumn
                ' Callers needing the flagged read of IntPass_Ind must use this overload, because
                ' the read/write property always sends False.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        '''Restituisce/setta il valore della colonna SpRappr.
        '''</summary>
        Public Property SpRappr() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.SpRapprColumn
                ' SpRappr follows the shared pattern; reading it never writes to the row.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.SpRapprColumn
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna SpRappr.
        '''</summary>
        Public ReadOnly Property SpRappr(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.SpRapprColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Restituisce/setta il valore della colonna RicaviLettF.
        '''</summary>
        Public Property RicaviLettF() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.RicaviLettFColumn
                ' RicaviLettF's getter does not cache results, so repeated reads cost one column
                ' lookup and one GetFieldlong call each.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.RicaviLettFColumn
                ' The column name given to SetField comes from the same DataColumn used to index
                ' the row, so the two always agree.
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna RicaviLettF.
        '''</summary>
        Public ReadOnly Property RicaviLettF(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.RicaviLettFColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        '''Restituisce/setta il valore della colonna AltriProvRic.
        '''</summary>
        Public Property AltriProvRic() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.AltriProvRicColumn
                ' AltriProvRic is read with the flag False, which is the only value the
                ' parameterless form can send.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.AltriProvRicColumn
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna AltriProvRic.
        '''</summary>
        Public ReadOnly Property AltriProvRic(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.AltriProvRicColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Restituisce/setta il valore della colonna IncrLavInt.
        '''</summary>
        Public Property IncrLavInt() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.IncrLavIntColumn
                ' IncrLavInt reads the cell afresh every time, so nothing from an earlier call is
                ' reused.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.IncrLavIntColumn
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna IncrLavInt.
        '''</summary>
        Public ReadOnly Property IncrLavInt(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.IncrLavIntColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Restituisce/setta il valore della colonna EsistArt93c5.
        '''</summary>
        Public Property EsistArt93c5() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.EsistArt93c5Column
                ' EsistArt93c5 is a Long amount like the others; no column in this class is
                ' exposed with a different type.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.EsistArt93c5Column
                ' A caller that sets EsistArt93c5 and then reads it back through the getter goes
                ' through SetField and then GetFieldlong on the same cell.
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna EsistArt93c5.
        '''</summary>
        Public ReadOnly Property EsistArt93c5(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.EsistArt93c5Column
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        '''Restituisce/setta il valore della colonna AltreEsInizUltra.
        '''</summary>
        Public Property AltreEsInizUltra() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.AltreEsInizUltraColumn
                ' AltreEsInizUltra keeps the paired read/write and flagged read members, like the
                ' other columns apart from SpeTrasf.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.AltreEsInizUltraColumn
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna AltreEsInizUltra.
        '''</summary>
        Public ReadOnly Property AltreEsInizUltra(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.AltreEsInizUltraColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Restituisce/setta il valore della colonna RimFinArt93c5.
        '''</summary>
        Public Property RimFinArt93c5() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.RimFinArt93c5Column
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.RimFinArt93c5Column
                ' RimFinArt93c5's setter mirrors its getter's column lookup, so both always
                ' address the same cell.
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna RimFinArt93c5.
        '''</summary>
        Public ReadOnly Property RimFinArt93c5(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.RimFinArt93c5Column
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        '''Restituisce/setta il valore della colonna AltreRimFinUltra.
        '''</summary>
        Public Property AltreRimFinUltra() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.AltreRimFinUltraColumn
                ' AltreRimFinUltra is read with False, so it matches AltreRimFinUltra(False)
                ' exactly.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.AltreRimFinUltraColumn
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna AltreRimFinUltra.
        '''</summary>
        Public ReadOnly Property AltreRimFinUltra(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.AltreRimFinUltraColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Restituisce/setta il valore della colonna RicAggioFisso.
        '''</summary>
        Public Property RicAggioFisso() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.RicAggioFissoColumn
                ' RicAggioFisso, EsIniAggFisso, RimFinAggFisso and CostiAggFisso are grouped
                ' together here but share no state; each reads only its own column.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.RicAggioFissoColumn
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna RicAggioFisso.
        '''</summary>
        Public ReadOnly Property RicAggioFisso(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.RicAggioFissoColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        '''Restituisce/setta il valore della colonna EsIniAggFisso.
        '''</summary>
        Public Property EsIniAggFisso() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.EsIniAggFissoColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.EsIniAggFissoColumn
                ' EsIniAggFisso's write is not checked against the related RimFinAggFisso or
                ' CostiAggFisso columns; any cross-column rule must be enforced by the caller.
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna EsIniAggFisso.
        '''</summary>
        Public ReadOnly Property EsIniAggFisso(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.EsIniAggFissoColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        '''Restituisce/setta il valore della colonna RimFinAggFisso.
        '''</summary>
        Public Property RimFinAggFisso() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.RimFinAggFissoColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.RimFinAggFissoColumn
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna RimFinAggFisso.
        '''</summary>
        Public ReadOnly Property RimFinAggFisso(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.RimFinAggFissoColumn
                ' The flagged RimFinAggFisso read returns whatever GetFieldlong yields for True or
                ' False, with no further adjustment in this row class.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        '''Restituisce/setta il valore della colonna CostiAggFisso.
        '''</summary>
        Public Property CostiAggFisso() As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.CostiAggFissoColumn
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim dcColumn As DataColumn = Me.dtIMP_280.CostiAggFissoColumn
                Me.SetField(Me(dcColumn), value, dcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Restituisce il valore della colonna CostiAggFisso.
        '''</summary>
        Public ReadOnly Property CostiAggFisso(ByVal bolNegative As Boolean) As Long
            Get
                Dim dcColumn As DataColumn = Me.dtIMP_280.CostiAggFissoColumn
                ' CostiAggFisso is the last accessor pair; adding a column means copying both
                ' forms and pointing them at its column member of dtIMP_280.
                Return Me.GetFieldlong(Me(dcColumn), dcColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
