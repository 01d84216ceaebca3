Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

    Partial Public Class _IMP_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property maps one column through a getter and a setter. The column object supplies
        ''' both the cell and the name argument, so if a column is renamed in the table, the two
        ''' arguments still match.
        ''' </summary>
        Public Property ChkLst_Altro08Dex() As String
            Get
                ' The column indexer returns the current version of the cell. On a deleted row it
                ' throws instead of giving back the last value.
                Return MyBase.GetFieldString(Me(dtIMP_088.ChkLst_Altro08DexColumn), dtIMP_088.ChkLst_Altro08DexColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter reads the current cell before it writes, so it fails on a deleted row
                ' just as the getter does. The base helper receives both the old value and the new
                ' one.
                MyBase.SetField(Me(dtIMP_088.ChkLst_Altro08DexColumn), value, dtIMP_088.ChkLst_Altro08DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Yes and No are separate columns for the same checklist item, and nothing in this class
        ''' ties them together. Callers that need exactly one answer per item must keep the pair
        ''' consistent themselves.
        ''' </summary>
        Public Property ChkLst_Altro08Yes() As String
            Get
                ' The row's default indexer accepts a DataColumn only if that column belongs to
                ' the row's own table. A column object from any other table makes it throw
                ' ArgumentException before GetFieldString runs, so the column reference and the
                ' row must come from the same table.
                Return MyBase.GetFieldString(Me(dtIMP_088.ChkLst_Altro08YesColumn), dtIMP_088.ChkLst_Altro08YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value reaches the base helper as passed in. Nothing here trims it, changes
                ' its case or checks it against an allowed set, so any rule for what marks an
                ' answer as given is applied outside this row.
                MyBase.SetField(Me(dtIMP_088.ChkLst_Altro08YesColumn), value, dtIMP_088.ChkLst_Altro08YesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading No never looks at Yes. If both cells hold the same text, each getter returns it,
        ''' and the caller has to decide which answer counts.
        ''' </summary>
        Public Property ChkLst_Altro08No() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.ChkLst_Altro08NoColumn), dtIMP_088.ChkLst_Altro08NoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The indexer reads the default row version. Inside a BeginEdit block that is the
                ' proposed value from an earlier assignment, so the old value handed to SetField
                ' is that proposed value rather than the one last accepted.
                MyBase.SetField(Me(dtIMP_088.ChkLst_Altro08NoColumn), value, dtIMP_088.ChkLst_Altro08NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Cod and Dex are further independent text columns for the same numbered item. The Cod,
        ''' Dex, Yes and No layout repeats for items 09 and 10.
        ''' </summary>
        Public Property ChkLst_Altro09Cod() As String
            Get
                ' The code comes back as stored text. It is not looked up against any code table
                ' here, so an unknown or empty code is returned the same way as a known one.
                Return MyBase.GetFieldString(Me(dtIMP_088.ChkLst_Altro09CodColumn), dtIMP_088.ChkLst_Altro09CodColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing a new code leaves the Dex column of the same item as it was. A code and
                ' its description can drift apart unless the caller sets both in the same change.
                MyBase.SetField(Me(dtIMP_088.ChkLst_Altro09CodColumn), value, dtIMP_088.ChkLst_Altro09CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro09Dex() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.ChkLst_Altro09DexColumn), dtIMP_088.ChkLst_Altro09DexColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.ChkLst_Altro09DexColumn), value, dtIMP_088.ChkLst_Altro09DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The four columns of item 09 are read and written one at a time. Filling the item
        ''' therefore takes up to four separate setter calls, and each call goes through SetField on
        ''' its own.
        ''' </summary>
        Public Property ChkLst_Altro09Yes() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.ChkLst_Altro09YesColumn), dtIMP_088.ChkLst_Altro09YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.ChkLst_Altro09YesColumn), value, dtIMP_088.ChkLst_Altro09YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro09No() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.ChkLst_Altro09NoColumn), dtIMP_088.ChkLst_Altro09NoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.ChkLst_Altro09NoColumn), value, dtIMP_088.ChkLst_Altro09NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 10 repeats the item 09 pattern exactly. When copying a property for a new item,
        ''' change the column in both places in the getter and in both places in the setter.
        ''' Otherwise the name argument will not match the cell being read or written.
        ''' </summary>
        Public Property ChkLst_Altro10Cod() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.ChkLst_Altro10CodColumn), dtIMP_088.ChkLst_Altro10CodColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.ChkLst_Altro10CodColumn), value, dtIMP_088.ChkLst_Altro10CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro10Dex() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.ChkLst_Altro10DexColumn), dtIMP_088.ChkLst_Altro10DexColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.ChkLst_Altro10DexColumn), value, dtIMP_088.ChkLst_Altro10DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other Yes and No pairs, this cell is plain text, not a Boolean. A test on it
        ''' compares strings and depends on the exact characters the writer stored.
        ''' </summary>
        Public Property ChkLst_Altro10Yes() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.ChkLst_Altro10YesColumn), dtIMP_088.ChkLst_Altro10YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.ChkLst_Altro10YesColumn), value, dtIMP_088.ChkLst_Altro10YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro10No() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.ChkLst_Altro10NoColumn), dtIMP_088.ChkLst_Altro10NoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.ChkLst_Altro10NoColumn), value, dtIMP_088.ChkLst_Altro10NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This flag and NoTrasfDaF24 are stored in separate columns. Nothing in this class stops
        ''' both from being filled or both from being left empty.
        ''' </summary>
        Public Property TrasfDaF24Avvenuto() As String
            Get
                ' The getter returns only this column. To learn which transfer state applies, a
                ' caller reads this property and NoTrasfDaF24 and combines the two itself.
                Return MyBase.GetFieldString(Me(dtIMP_088.TrasfDaF24AvvenutoColumn), dtIMP_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TrasfDaF24AvvenutoColumn), value, dtIMP_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Set
        End Property

        Public Property NoTrasfDaF24() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.NoTrasfDaF24Column), dtIMP_088.NoTrasfDaF24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing NoTrasfDaF24 leaves TrasfDaF24Avvenuto untouched. Clearing one state and
                ' setting the other takes two setter calls.
                MyBase.SetField(Me(dtIMP_088.NoTrasfDaF24Column), value, dtIMP_088.NoTrasfDaF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each TRAS_ flag maps to a single column and is exposed on its own. No combined rule
        ''' is applied across the set, so any dependency between them belongs to the callers.
        ''' </summary>
        Public Property TRAS_CONV() As String
            Get
                ' TRAS_CONV is a separate column from the ChkLst_Conv flags. Writing one group
                ' leaves the other as it was.
                Return MyBase.GetFieldString(Me(dtIMP_088.TRAS_CONVColumn), dtIMP_088.TRAS_CONVColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TRAS_CONVColumn), value, dtIMP_088.TRAS_CONVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The digits in TRAS_740, TRAS_750 and TRAS_760 are only part of the column names. Each
        ''' value is a string like the rest, and nothing here treats it as a number.
        ''' </summary>
        Public Property TRAS_740() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.TRAS_740Column), dtIMP_088.TRAS_740Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TRAS_740Column), value, dtIMP_088.TRAS_740Column.ColumnName)
            End Set
        End Property

        Public Property TRAS_750() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.TRAS_750Column), dtIMP_088.TRAS_750Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TRAS_750Column), value, dtIMP_088.TRAS_750Column.ColumnName)
            End Set
        End Property

        Public Property TRAS_760() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.TRAS_760Column), dtIMP_088.TRAS_760Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TRAS_760Column), value, dtIMP_088.TRAS_760Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TRAS_F24 and TrasfDaF24Avvenuto are distinct columns. Setting this flag does not fill
        ''' the other, and the reverse is also true.
        ''' </summary>
        Public Property TRAS_F24() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.TRAS_F24Column), dtIMP_088.TRAS_F24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TRAS_F24Column), value, dtIMP_088.TRAS_F24Column.ColumnName)
            End Set
        End Property

        Public Property TRAS_BIL() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.TRAS_BILColumn), dtIMP_088.TRAS_BILColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TRAS_BILColumn), value, dtIMP_088.TRAS_BILColumn.ColumnName)
            End Set
        End Property

        Public Property TRAS_IVA() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.TRAS_IVAColumn), dtIMP_088.TRAS_IVAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TRAS_IVAColumn), value, dtIMP_088.TRAS_IVAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TRAS_IMP follows the same getter and setter form as the other TRAS_ properties. Only the
        ''' column it points at differs.
        ''' </summary>
        Public Property TRAS_IMP() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.TRAS_IMPColumn), dtIMP_088.TRAS_IMPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TRAS_IMPColumn), value, dtIMP_088.TRAS_IMPColumn.ColumnName)
            End Set
        End Property

        Public Property TRAS_STS() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.TRAS_STSColumn), dtIMP_088.TRAS_STSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TRAS_STSColumn), value, dtIMP_088.TRAS_STSColumn.ColumnName)
            End Set
        End Property

        Public Property TRAS_CTB() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.TRAS_CTBColumn), dtIMP_088.TRAS_CTBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TRAS_CTBColumn), value, dtIMP_088.TRAS_CTBColumn.ColumnName)
            End Set
        End Property

        Public Property TRAS_ANA() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.TRAS_ANAColumn), dtIMP_088.TRAS_ANAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TRAS_ANAColumn), value, dtIMP_088.TRAS_ANAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TRAS_IMM is the last TRAS_ flag in this row. Code that walks every transfer flag has to
        ''' list each property by name, because the row exposes no collection of them.
        ''' </summary>
        Public Property TRAS_IMM() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.TRAS_IMMColumn), dtIMP_088.TRAS_IMMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.TRAS_IMMColumn), value, dtIMP_088.TRAS_IMMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both period bounds are typed as String, not Date. Any comparison or ordering of them is
        ''' textual unless the caller parses them first. This class does not check that the start
        ''' comes before the end.
        ''' </summary>
        Public Property PeriodoUtDal() As String
            Get
                ' The start bound is returned as stored text. With ordinal string comparison, "9"
                ' sorts after "10" because the character '9' is greater than '1', so a range check
                ' on raw values can give the wrong order.
                Return MyBase.GetFieldString(Me(dtIMP_088.PeriodoUtDalColumn), dtIMP_088.PeriodoUtDalColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.PeriodoUtDalColumn), value, dtIMP_088.PeriodoUtDalColumn.ColumnName)
            End Set
        End Property

        Public Property PeriodoUtAl() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.PeriodoUtAlColumn), dtIMP_088.PeriodoUtAlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing the end bound does not touch the start bound. A caller that moves a
                ' period sets both values, one call each.
                MyBase.SetField(Me(dtIMP_088.PeriodoUtAlColumn), value, dtIMP_088.PeriodoUtAlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' SoloUnico is stored as text and not turned into a Boolean here. Any check on it compares
        ''' strings against whatever value the writer stored.
        ''' </summary>
        Public Property SoloUnico() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.SoloUnicoColumn), dtIMP_088.SoloUnicoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.SoloUnicoColumn), value, dtIMP_088.SoloUnicoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The C_Old columns are read and written exactly like the other fields. This class
        ''' attaches no extra behaviour to them.
        ''' </summary>
        Public Property C_OldImpostazioni() As String
            Get
                ' Turning the cell's Object into the returned string is left to GetFieldString.
                ' This class does not override it, so a null cell is handled however the base
                ' class decides.
                Return MyBase.GetFieldString(Me(dtIMP_088.C_OldImpostazioniColumn), dtIMP_088.C_OldImpostazioniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.C_OldImpostazioniColumn), value, dtIMP_088.C_OldImpostazioniColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldAnagrafica() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.C_OldAnagraficaColumn), dtIMP_088.C_OldAnagraficaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.C_OldAnagraficaColumn), value, dtIMP_088.C_OldAnagraficaColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldPlusPatr() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.C_OldPlusPatrColumn), dtIMP_088.C_OldPlusPatrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.C_OldPlusPatrColumn), value, dtIMP_088.C_OldPlusPatrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every property here, the column object supplies both arguments. Swapping in a
        ''' different column means changing both arguments in the getter and both in the setter.
        ''' </summary>
        Public Property C_OldSoprAtt() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.C_OldSoprAttColumn), dtIMP_088.C_OldSoprAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.C_OldSoprAttColumn), value, dtIMP_088.C_OldSoprAttColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldSpeEs() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.C_OldSpeEsColumn), dtIMP_088.C_OldSpeEsColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.C_OldSpeEsColumn), value, dtIMP_088.C_OldSpeEsColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldSpeStu() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.C_OldSpeStuColumn), dtIMP_088.C_OldSpeStuColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_088.C_OldSpeStuColumn), value, dtIMP_088.C_OldSpeStuColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldManut() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_088.C_OldManutColumn), dtIMP_088.C_OldManutColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This is the last accessor of the row. A new column gets a property in this same
                ' getter and setter form, so it passes through the same base helpers as every
                ' other field.
                MyBase.SetField(Me(dtIMP_088.C_OldManutColumn), value, dtIMP_088.C_OldManutColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
