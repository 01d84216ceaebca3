' Adds String properties to the nested typed row _IMP_088Row of the dsTraIMP_Dichiarazione data
' set, each bound to one column exposed by dtIMP_088. Every property follows the same pattern. The
' getter reads the raw cell through the base row indexer and converts it to a String with
' GetFieldString. The setter passes the current cell, the new value and the column's name to
' SetField. Because the class is partial, these members merge with the row's other declarations
' into one type.
Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        'impostazioni
        Public Property ChkLst_Altro08Dex() As String
            Get
                ' The column object picks the cell, not its position, so reordering columns does
                ' not change which cell is read. The column's name is passed separately as a
                ' second argument to GetFieldString.
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_Altro08DexColumn), dtIMP_088.ChkLst_Altro08DexColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField gets the cell's current content first, then the incoming value, then
                ' the column name. The property therefore writes only through the base row's field
                ' handling and never assigns the cell itself.
                Me.SetField(MyBase.Item(dtIMP_088.ChkLst_Altro08DexColumn), value, dtIMP_088.ChkLst_Altro08DexColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Yes and No are separate string cells rather than one Boolean. A row can hold both
        ''' filled, both empty or just one, because nothing in these accessors keeps them exclusive.
        ''' </summary>
        Public Property ChkLst_Altro08Yes() As String
            Get
                ' Reading leaves the row unchanged, and the result is always text whatever the
                ' column holds. A caller testing this flag must therefore compare strings, not
                ' Booleans.
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_Altro08YesColumn), dtIMP_088.ChkLst_Altro08YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.ChkLst_Altro08YesColumn), value, dtIMP_088.ChkLst_Altro08YesColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Setting ChkLst_Altro08No does not clear ChkLst_Altro08Yes. Callers that treat the pair
        ''' as one answer must update both properties themselves.
        ''' </summary>
        Public Property ChkLst_Altro08No() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_Altro08NoColumn), dtIMP_088.ChkLst_Altro08NoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.ChkLst_Altro08NoColumn), value, dtIMP_088.ChkLst_Altro08NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Cod, Dex, Yes and No cells of entry 09 are independent columns. Filling the code
        ''' leaves the description and both answer cells as they were, so each must be set on its
        ''' own.
        ''' </summary>
        Public Property ChkLst_Altro09Cod() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_Altro09CodColumn), dtIMP_088.ChkLst_Altro09CodColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The column object and its ColumnName come from the same dtIMP_088 member. When
                ' copying this accessor for a new column, change both references together so the
                ' name passed matches the cell touched.
                Me.SetField(MyBase.Item(dtIMP_088.ChkLst_Altro09CodColumn), value, dtIMP_088.ChkLst_Altro09CodColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro09Dex() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_Altro09DexColumn), dtIMP_088.ChkLst_Altro09DexColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.ChkLst_Altro09DexColumn), value, dtIMP_088.ChkLst_Altro09DexColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like entry 08, the 09 answer is split across this cell and ChkLst_Altro09No, each stored
        ''' and read with no cross-check.
        ''' </summary>
        Public Property ChkLst_Altro09Yes() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_Altro09YesColumn), dtIMP_088.ChkLst_Altro09YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.ChkLst_Altro09YesColumn), value, dtIMP_088.ChkLst_Altro09YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro09No() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_Altro09NoColumn), dtIMP_088.ChkLst_Altro09NoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.ChkLst_Altro09NoColumn), value, dtIMP_088.ChkLst_Altro09NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Entry 10 repeats entry 09's four-cell layout. Each property names its column member on
        ''' dtIMP_088 directly, so a further entry needs a new column there as well as its four
        ''' properties here.
        ''' </summary>
        Public Property ChkLst_Altro10Cod() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_Altro10CodColumn), dtIMP_088.ChkLst_Altro10CodColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.ChkLst_Altro10CodColumn), value, dtIMP_088.ChkLst_Altro10CodColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro10Dex() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_Altro10DexColumn), dtIMP_088.ChkLst_Altro10DexColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.ChkLst_Altro10DexColumn), value, dtIMP_088.ChkLst_Altro10DexColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro10Yes() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_Altro10YesColumn), dtIMP_088.ChkLst_Altro10YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter does no validation or trimming of its own, so any string, including
                ' an empty one, goes to SetField as passed.
                Me.SetField(MyBase.Item(dtIMP_088.ChkLst_Altro10YesColumn), value, dtIMP_088.ChkLst_Altro10YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro10No() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_Altro10NoColumn), dtIMP_088.ChkLst_Altro10NoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.ChkLst_Altro10NoColumn), value, dtIMP_088.ChkLst_Altro10NoColumn.ColumnName)
            End Set
        End Property
        'trasformazione
        Public Property TrasfDaF24Avvenuto() As String
            Get
                ' TrasfDaF24Avvenuto and NoTrasfDaF24 are two separate cells, like the Yes/No
                ' pairs above. The accessors impose no rule that only one of them is filled.
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TrasfDaF24AvvenutoColumn), dtIMP_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TrasfDaF24AvvenutoColumn), value, dtIMP_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Set
        End Property
        Public Property NoTrasfDaF24() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.NoTrasfDaF24Column), dtIMP_088.NoTrasfDaF24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.NoTrasfDaF24Column), value, dtIMP_088.NoTrasfDaF24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TRAS_CONV through TRAS_IMM are twelve separate string cells with identical accessors.
        ''' None reads or depends on another, so they can be set in any order.
        ''' </summary>
        Public Property TRAS_CONV() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TRAS_CONVColumn), dtIMP_088.TRAS_CONVColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TRAS_CONVColumn), value, dtIMP_088.TRAS_CONVColumn.ColumnName)
            End Set
        End Property
        Public Property TRAS_740() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TRAS_740Column), dtIMP_088.TRAS_740Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TRAS_740Column), value, dtIMP_088.TRAS_740Column.ColumnName)
            End Set
        End Property
        Public Property TRAS_750() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TRAS_750Column), dtIMP_088.TRAS_750Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TRAS_750Column), value, dtIMP_088.TRAS_750Column.ColumnName)
            End Set
        End Property
        Public Property TRAS_760() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TRAS_760Column), dtIMP_088.TRAS_760Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TRAS_760Column), value, dtIMP_088.TRAS_760Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TRAS_F24 is a column distinct from TrasfDaF24Avvenuto and NoTrasfDaF24, so writing one
        ''' of these three never changes the other two.
        ''' </summary>
        Public Property TRAS_F24() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TRAS_F24Column), dtIMP_088.TRAS_F24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TRAS_F24Column), value, dtIMP_088.TRAS_F24Column.ColumnName)
            End Set
        End Property
        Public Property TRAS_BIL() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TRAS_BILColumn), dtIMP_088.TRAS_BILColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TRAS_BILColumn), value, dtIMP_088.TRAS_BILColumn.ColumnName)
            End Set
        End Property
        Public Property TRAS_IVA() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TRAS_IVAColumn), dtIMP_088.TRAS_IVAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TRAS_IVAColumn), value, dtIMP_088.TRAS_IVAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Values are exposed as String whatever they mean to callers. Any conversion to a number,
        ''' flag or date is left to the code that uses the row.
        ''' </summary>
        Public Property TRAS_IMP() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TRAS_IMPColumn), dtIMP_088.TRAS_IMPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TRAS_IMPColumn), value, dtIMP_088.TRAS_IMPColumn.ColumnName)
            End Set
        End Property
        Public Property TRAS_STS() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TRAS_STSColumn), dtIMP_088.TRAS_STSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TRAS_STSColumn), value, dtIMP_088.TRAS_STSColumn.ColumnName)
            End Set
        End Property
        Public Property TRAS_CTB() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TRAS_CTBColumn), dtIMP_088.TRAS_CTBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TRAS_CTBColumn), value, dtIMP_088.TRAS_CTBColumn.ColumnName)
            End Set
        End Property
        Public Property TRAS_ANA() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TRAS_ANAColumn), dtIMP_088.TRAS_ANAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TRAS_ANAColumn), value, dtIMP_088.TRAS_ANAColumn.ColumnName)
            End Set
        End Property
        Public Property TRAS_IMM() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.TRAS_IMMColumn), dtIMP_088.TRAS_IMMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.TRAS_IMMColumn), value, dtIMP_088.TRAS_IMMColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PeriodoUtDal and PeriodoUtAl keep the period bounds as text. Nothing here parses them or
        ''' checks that the start precedes the end. For example, a Dal value later than Al still
        ''' reaches SetField unchanged.
        ''' </summary>
        Public Property PeriodoUtDal() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.PeriodoUtDalColumn), dtIMP_088.PeriodoUtDalColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing the start bound does not touch PeriodoUtAl, so a partial update can
                ' leave a period with only one end filled.
                Me.SetField(MyBase.Item(dtIMP_088.PeriodoUtDalColumn), value, dtIMP_088.PeriodoUtDalColumn.ColumnName)
            End Set
        End Property
        Public Property PeriodoUtAl() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.PeriodoUtAlColumn), dtIMP_088.PeriodoUtAlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.PeriodoUtAlColumn), value, dtIMP_088.PeriodoUtAlColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' SoloUnico is another plain text cell. Its accessors do not consult the TRAS_ cells or
        ''' the period bounds.
        ''' </summary>
        Public Property SoloUnico() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.SoloUnicoColumn), dtIMP_088.SoloUnicoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.SoloUnicoColumn), value, dtIMP_088.SoloUnicoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The C_Old columns are read and written exactly like every other column in this row, with
        ''' no extra handling attached to them.
        ''' </summary>
        Public Property C_OldImpostazioni() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.C_OldImpostazioniColumn), dtIMP_088.C_OldImpostazioniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.C_OldImpostazioniColumn), value, dtIMP_088.C_OldImpostazioniColumn.ColumnName)
            End Set
        End Property
        Public Property C_OldAnagrafica() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.C_OldAnagraficaColumn), dtIMP_088.C_OldAnagraficaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.C_OldAnagraficaColumn), value, dtIMP_088.C_OldAnagraficaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with the other accessors, this getter returns whatever GetFieldString makes of the
        ''' stored cell, so an unset cell is reported in that method's terms rather than by a rule
        ''' defined here.
        ''' </summary>
        Public Property C_OldPlusPatr() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.C_OldPlusPatrColumn), dtIMP_088.C_OldPlusPatrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.C_OldPlusPatrColumn), value, dtIMP_088.C_OldPlusPatrColumn.ColumnName)
            End Set
        End Property
        Public Property C_OldSoprAtt() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.C_OldSoprAttColumn), dtIMP_088.C_OldSoprAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.C_OldSoprAttColumn), value, dtIMP_088.C_OldSoprAttColumn.ColumnName)
            End Set
        End Property
        Public Property C_OldSpeEs() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.C_OldSpeEsColumn), dtIMP_088.C_OldSpeEsColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.C_OldSpeEsColumn), value, dtIMP_088.C_OldSpeEsColumn.ColumnName)
            End Set
        End Property
        Public Property C_OldSpeStu() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.C_OldSpeStuColumn), dtIMP_088.C_OldSpeStuColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.C_OldSpeStuColumn), value, dtIMP_088.C_OldSpeStuColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Both the getter and the setter resolve the column through dtIMP_088 on every call rather
        ''' than caching it, so each access looks up the current table's column object.
        ''' </summary>
        Public Property C_OldManut() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dtIMP_088.C_OldManutColumn), dtIMP_088.C_OldManutColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dtIMP_088.C_OldManutColumn), value, dtIMP_088.C_OldManutColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
