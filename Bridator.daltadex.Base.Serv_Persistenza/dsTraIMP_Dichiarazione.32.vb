Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_072Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount comes in two forms: this read-write property and a read-only overload
        ''' that takes the sign option. The parameterless getter passes False, so AmmImmobMat
        ''' and AmmImmobMat(False) return the same value.
        ''' </summary>
        Public Property AmmImmobMat() As Decimal
            Get
                ' The cell value and the column name come from the same column object, so the
                ' name passed to the helper always matches the cell being read.
                Return GetFieldDec(Me(Me.dtIMP_072.AmmImmobMatColumn), Me.dtIMP_072.AmmImmobMatColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' No setter takes the sign option, so that option applies only when a value is
                ' read.
                Me.SetField(Me(Me.dtIMP_072.AmmImmobMatColumn), Value, Me.dtIMP_072.AmmImmobMatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This differs from the property above only in passing bolNegative to GetFieldDec
        ''' instead of False. What the option does is decided inside GetFieldDec.
        ''' </summary>
        Public ReadOnly Property AmmImmobMat(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Each call reads the cell again through the row's default indexer, and nothing is
                ' stored on the row object. A value assigned through AmmImmobMat just before is
                ' therefore what this overload hands to GetFieldDec. If GetFieldDec does not
                ' change it, both getter forms report the latest write.
                Return GetFieldDec(Me(Me.dtIMP_072.AmmImmobMatColumn), Me.dtIMP_072.AmmImmobMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AmmImmobMat and CanoniLeasing are the only Decimal amounts and are read through
        ''' GetFieldDec. The other amounts are Int64 and go through GetFieldlong. Changing a
        ''' field's type means changing the property type, the setter argument and the helper
        ''' together.
        ''' </summary>
        Public Property CanoniLeasing() As Decimal
            Get
                ' An empty cell reaches GetFieldDec as whatever the indexer returns for it; for a
                ' standard DataRow that is DBNull.Value. The Decimal produced in that case,
                ' whether zero or something else, is chosen inside GetFieldDec, so changing null
                ' handling for this amount means changing the helper, not this getter.
                Return GetFieldDec(Me(Me.dtIMP_072.CanoniLeasingColumn), Me.dtIMP_072.CanoniLeasingColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Visual Basic identifiers are case-insensitive, so Value here is the setter's own
                ' value parameter. A caller assigning an Int64 such as 1500 is widened to 1500D
                ' without loss, because Long to Decimal is an implicit widening conversion.
                Me.SetField(Me(Me.dtIMP_072.CanoniLeasingColumn), Value, Me.dtIMP_072.CanoniLeasingColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, an assignment written as row.CanoniLeasing(True) = 5D
        ''' does not compile; any write has to use the parameterless form, as in row.CanoniLeasing =
        ''' 5D.
        ''' </summary>
        Public ReadOnly Property CanoniLeasing(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dtIMP_072.CanoniLeasingColumn), Me.dtIMP_072.CanoniLeasingColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FlagRettFiscRF is the only Int16 field and the only one without a sign-option
        ''' overload, because GetFieldShort takes no sign argument.
        ''' </summary>
        Public Property FlagRettFiscRF() As Int16
            Get
                ' No range or code check is made in the property. Whatever Int16 GetFieldShort
                ' returns reaches the caller unchanged, so any limit on which flag values are
                ' allowed is enforced outside this accessor, if at all.
                Return GetFieldShort(Me(Me.dtIMP_072.FlagRettFiscRFColumn), Me.dtIMP_072.FlagRettFiscRFColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Value is Int16, so a caller holding an Integer must narrow it first.
                ' CShort(40000) throws OverflowException in the caller's code, SetField is never
                ' reached, and the column keeps its previous content.
                Me.SetField(Me(Me.dtIMP_072.FlagRettFiscRFColumn), Value, Me.dtIMP_072.FlagRettFiscRFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every property from here on is Int64 and follows the same pattern: the parameterless
        ''' getter passes False to GetFieldlong, and the overload passes bolNegative.
        ''' </summary>
        Public Property RettFiscRF() As Int64
            Get
                ' Int64 holds whole numbers only, so these amounts carry no fraction. A Decimal
                ' 12.5 converted with CLng before assignment arrives as 12, because Visual Basic
                ' rounds halves to the even neighbour; 13.5 would become 14.
                Return GetFieldlong(Me(Me.dtIMP_072.RettFiscRFColumn), Me.dtIMP_072.RettFiscRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The property itself does no validation, comparison or change tracking. It always
                ' hands the current cell, the new value and the column name to SetField, so any
                ' such behaviour on write belongs to SetField alone.
                Me.SetField(Me(Me.dtIMP_072.RettFiscRFColumn), Value, Me.dtIMP_072.RettFiscRFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution picks this property only when an argument is supplied.
        ''' RettFiscRF with no arguments resolves to the read-write property.
        ''' </summary>
        Public ReadOnly Property RettFiscRF(ByVal bolNegative As Boolean) As Int64
            Get
                ' Under Option Strict Off, passing an Integer here converts it implicitly to
                ' Boolean: 0 becomes False and any other number, for example 2, becomes True.
                Return GetFieldlong(Me(Me.dtIMP_072.RettFiscRFColumn), Me.dtIMP_072.RettFiscRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each block names its column four times: in both getters and in the setter, once for
        ''' the cell and once for the name. When copying a block for a new field, change all of
        ''' them, or the property will read or write another column.
        ''' </summary>
        Public Property PlusvSoprAtt() As Int64
            Get
                ' The getter returns only what its own column yields. No total or cross-field
                ' check involving the other amounts on the row is made here.
                Return GetFieldlong(Me(Me.dtIMP_072.PlusvSoprAttColumn), Me.dtIMP_072.PlusvSoprAttColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Each setter writes exactly one column. Assigning PlusvSoprAtt leaves every other
                ' amount on this row as it was, so related fields must be assigned one by one.
                Me.SetField(Me(Me.dtIMP_072.PlusvSoprAttColumn), Value, Me.dtIMP_072.PlusvSoprAttColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload must name the same column as its parameterless twin. If the reference here
        ''' drifted to another existing column, the code would still compile, but the two forms
        ''' would silently report different fields.
        ''' </summary>
        Public ReadOnly Property PlusvSoprAtt(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PlusvSoprAttColumn), Me.dtIMP_072.PlusvSoprAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ProvSpeImm() As Int64
            Get
                ' Reading ProvSpeImm, assigning it, then reading again gives the old value and
                ' then the new one. No refresh call is needed between them, because every read
                ' goes back to the cell.
                Return GetFieldlong(Me(Me.dtIMP_072.ProvSpeImmColumn), Me.dtIMP_072.ProvSpeImmColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.ProvSpeImmColumn), Value, Me.dtIMP_072.ProvSpeImmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvSpeImm(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.ProvSpeImmColumn), Me.dtIMP_072.ProvSpeImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompAmm() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.CompAmmColumn), Me.dtIMP_072.CompAmmColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.CompAmmColumn), Value, Me.dtIMP_072.CompAmmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompAmm(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.CompAmmColumn), Me.dtIMP_072.CompAmmColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OnFiscContr() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.OnFiscContrColumn), Me.dtIMP_072.OnFiscContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.OnFiscContrColumn), Value, Me.dtIMP_072.OnFiscContrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OnFiscContr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.OnFiscContrColumn), Me.dtIMP_072.OnFiscContrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OnUtSoc() As Int64
            Get
                ' Int64 amounts reach 9,223,372,036,854,775,807. Adding two very large values read
                ' from these properties can overflow in caller code, which Visual Basic reports as
                ' OverflowException because integer overflow checking is on by default.
                Return GetFieldlong(Me(Me.dtIMP_072.OnUtSocColumn), Me.dtIMP_072.OnUtSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.OnUtSocColumn), Value, Me.dtIMP_072.OnUtSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OnUtSoc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.OnUtSocColumn), Me.dtIMP_072.OnUtSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeseUltPer() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SpeseUltPerColumn), Me.dtIMP_072.SpeseUltPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter returns nothing and reports no previous value. A caller that needs
                ' the old SpeseUltPer must read it before assigning the new one.
                Me.SetField(Me(Me.dtIMP_072.SpeseUltPerColumn), Value, Me.dtIMP_072.SpeseUltPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseUltPer(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SpeseUltPerColumn), Me.dtIMP_072.SpeseUltPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarRim() As Int64
            Get
                ' VarRim = VarRim writes back what the parameterless getter produced, which is not
                ' necessarily the raw cell content. That happens if GetFieldlong turns an empty
                ' cell into a number, and the write would store that number in place of the empty
                ' cell.
                Return GetFieldlong(Me(Me.dtIMP_072.VarRimColumn), Me.dtIMP_072.VarRimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.VarRimColumn), Value, Me.dtIMP_072.VarRimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarRim(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.VarRimColumn), Me.dtIMP_072.VarRimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeMan() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SpeManColumn), Me.dtIMP_072.SpeManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.SpeManColumn), Value, Me.dtIMP_072.SpeManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SpeManColumn), Me.dtIMP_072.SpeManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SvalAccMin() As Int64
            Get
                ' For every field in this class body, the property name equals the prefix of its
                ' column property, as with SvalAccMin and SvalAccMinColumn. Keeping that match
                ' makes the four column references per block easy to check by eye.
                Return GetFieldlong(Me(Me.dtIMP_072.SvalAccMinColumn), Me.dtIMP_072.SvalAccMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.SvalAccMinColumn), Value, Me.dtIMP_072.SvalAccMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SvalAccMin(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SvalAccMinColumn), Me.dtIMP_072.SvalAccMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RegForfSocAgr() As Int64
            Get
                ' RegForfSocAgr, RegForfAutotrasp and RegForfAttProd are three separate columns
                ' with three separate accessors. None of them reads or depends on another.
                Return GetFieldlong(Me(Me.dtIMP_072.RegForfSocAgrColumn), Me.dtIMP_072.RegForfSocAgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.RegForfSocAgrColumn), Value, Me.dtIMP_072.RegForfSocAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RegForfSocAgr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.RegForfSocAgrColumn), Me.dtIMP_072.RegForfSocAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeseMezziTrasp() As Int64
            Get
                ' The helper calls here are unqualified and the cell is read through Me(...). An
                ' override or shadow of GetFieldlong or of the default indexer declared in this
                ' row class would be used. Accessors that call MyBase.GetFieldlong and MyBase.Item
                ' directly would bypass it.
                Return GetFieldlong(Me(Me.dtIMP_072.SpeseMezziTraspColumn), Me.dtIMP_072.SpeseMezziTraspColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.SpeseMezziTraspColumn), Value, Me.dtIMP_072.SpeseMezziTraspColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseMezziTrasp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SpeseMezziTraspColumn), Me.dtIMP_072.SpeseMezziTraspColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCompNegQuoDed() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SpeCompNegQuoDedColumn), Me.dtIMP_072.SpeCompNegQuoDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.SpeCompNegQuoDedColumn), Value, Me.dtIMP_072.SpeCompNegQuoDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeCompNegQuoDed(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SpeCompNegQuoDedColumn), Me.dtIMP_072.SpeCompNegQuoDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCompNegLim() As Int64
            Get
                ' SpeCompNegQuoDed and SpeCompNegLim share a long prefix but are distinct columns.
                ' When editing either block, check that all four column references name the
                ' intended one.
                Return GetFieldlong(Me(Me.dtIMP_072.SpeCompNegLimColumn), Me.dtIMP_072.SpeCompNegLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.SpeCompNegLimColumn), Value, Me.dtIMP_072.SpeCompNegLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeCompNegLim(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SpeCompNegLimColumn), Me.dtIMP_072.SpeCompNegLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RegForfAutotrasp() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.RegForfAutotraspColumn), Me.dtIMP_072.RegForfAutotraspColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' No sign or size check is made before writing. A negative Int64 such as -250 is
                ' passed to SetField exactly as given.
                Me.SetField(Me(Me.dtIMP_072.RegForfAutotraspColumn), Value, Me.dtIMP_072.RegForfAutotraspColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RegForfAutotrasp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.RegForfAutotraspColumn), Me.dtIMP_072.RegForfAutotraspColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NolOccNaviTrasp() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.NolOccNaviTraspColumn), Me.dtIMP_072.NolOccNaviTraspColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.NolOccNaviTraspColumn), Value, Me.dtIMP_072.NolOccNaviTraspColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NolOccNaviTrasp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.NolOccNaviTraspColumn), Me.dtIMP_072.NolOccNaviTraspColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RegForfAttProd() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.RegForfAttProdColumn), Me.dtIMP_072.RegForfAttProdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.RegForfAttProdColumn), Value, Me.dtIMP_072.RegForfAttProdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RegForfAttProd(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.RegForfAttProdColumn), Me.dtIMP_072.RegForfAttProdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpMarTonnage() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.ImpMarTonnageColumn), Me.dtIMP_072.ImpMarTonnageColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtIMP_072.ImpMarTonnageColumn), Value, Me.dtIMP_072.ImpMarTonnageColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpMarTonnage(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.ImpMarTonnageColumn), Me.dtIMP_072.ImpMarTonnageColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvCessAz() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PlusvCessAzColumn), Me.dtIMP_072.PlusvCessAzColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' A field added after PlusvCessAz needs a column property with the matching name
                ' on dtIMP_072, or the reference fails to compile. The row class declares no
                ' storage of its own for any amount; every value lives in the row's cells.
                Me.SetField(Me(Me.dtIMP_072.PlusvCessAzColumn), Value, Me.dtIMP_072.PlusvCessAzColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvCessAz(ByVal bolNegative As Boolean) As Int64
            Get
                ' Calling PlusvCessAz(True) and then PlusvCessAz(False) reads the cell twice, and
                ' no result is remembered between the two calls.
                Return GetFieldlong(Me(Me.dtIMP_072.PlusvCessAzColumn), Me.dtIMP_072.PlusvCessAzColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
