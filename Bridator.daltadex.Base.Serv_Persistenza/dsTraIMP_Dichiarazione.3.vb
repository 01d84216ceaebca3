' Exposes the columns of one row of the dsTraIMP_Dichiarazione dataset as typed properties, so
' callers can read and write cells by name instead of through untyped objects. Each accessor takes
' its column descriptor from dtIMP_001, gets the current cell through the base row's Item indexer,
' and passes that cell and the column's name to a typed helper inherited from DataRowBase. Reads
' use GetFieldDec, GetFieldString or GetFieldShort, chosen by the property's type, while every
' write goes through the one SetField helper. The class declares no fields, so all values live in
' the base row.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_001Row
        Inherits DataRowBase

        '''<summary>
        '''Return the value of the 'Ali_1_4' column
        '''</summary>
        Public Overloads Property Ali_1_4() As Decimal
            Get
                ' The third argument is False here, so this parameterless read equals calling the
                ' Boolean overload below with False. GetFieldDec alone decides what the flag
                ' changes.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_001.Ali_1_4Column), dtIMP_001.Ali_1_4Column.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                ' SetField gets the cell's current content first and the new Decimal second, so
                ' the base helper sees the old value, the new value and the column name together.
                MyBase.SetField(MyBase.Item(dtIMP_001.Ali_1_4Column), value, dtIMP_001.Ali_1_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloads lets this read-only form with a parameter share the name Ali_1_4 with the
        ''' read-write property above. VB picks between them by argument count: Ali_1_4 binds to the
        ''' read-write form and Ali_1_4(True) binds to this one. Because this form is read-only,
        ''' Ali_1_4(x) can never be assigned to.
        ''' </summary>
        Public Overloads ReadOnly Property Ali_1_4(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The caller's flag goes to GetFieldDec unchanged. With bolNegative = False the
                ' result equals the plain Ali_1_4 getter; with True it is whatever GetFieldDec
                ' returns for that flag on the same cell.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_001.Ali_1_4Column), dtIMP_001.Ali_1_4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Return the value of the 'Ali_1_5' column
        '''</summary>
        Public Overloads Property Ali_1_5() As Decimal
            Get
                ' Ali_1_5 repeats the Ali_1_4 pattern against its own column. A decimal column
                ' added by copying this block must change all six column references (two in Get,
                ' two in Set, two in the Boolean overload). Otherwise the cell and the name passed
                ' to the helper will point at different columns.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_001.Ali_1_5Column), dtIMP_001.Ali_1_5Column.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                ' Assigning Ali_1_5 goes through the same SetField path as every other column in
                ' this class, whatever its type; there is no setter specific to Decimal.
                MyBase.SetField(MyBase.Item(dtIMP_001.Ali_1_5Column), value, dtIMP_001.Ali_1_5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the three decimal columns get a Boolean overload. The String and Short properties
        ''' that follow have none, so no flag can be passed when reading them.
        ''' </summary>
        Public Overloads ReadOnly Property Ali_1_5(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Ali_1_5(False) and Ali_1_5 run the same GetFieldDec call with identical
                ' arguments.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_001.Ali_1_5Column), dtIMP_001.Ali_1_5Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Return the value of the 'Ali_1_6' column
        '''</summary>
        Public Overloads Property Ali_1_6() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_001.Ali_1_6Column), dtIMP_001.Ali_1_6Column.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                ' Ali_1_6 is written through the same SetField path as Ali_1_4 and Ali_1_5.
                MyBase.SetField(MyBase.Item(dtIMP_001.Ali_1_6Column), value, dtIMP_001.Ali_1_6Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Ali_1_6(ByVal bolNegative As Boolean) As Decimal
            Get
                ' As with the other two decimal columns, the caller's Boolean goes straight
                ' through to GetFieldDec.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_001.Ali_1_6Column), dtIMP_001.Ali_1_6Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Return the value of the 'LiqFall' column
        '''</summary>
        Public Overloads Property LiqFall() As String
            Get
                ' String columns are read through GetFieldString, which takes only the cell and
                ' the column name, with no flag, unlike the decimal reads above.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.LiqFallColumn), dtIMP_001.LiqFallColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' This setter does no trimming, length check or null check of its own; whatever
                ' SetField does with the string is all that happens on assignment.
                MyBase.SetField(MyBase.Item(dtIMP_001.LiqFallColumn), value, dtIMP_001.LiqFallColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'Codif' column
        '''</summary>
        Public Overloads Property Codif() As String
            Get
                ' Each Get looks the cell up again through Item, so this class holds no cached
                ' copy that could go stale after a Set.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.CodifColumn), dtIMP_001.CodifColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.CodifColumn), value, dtIMP_001.CodifColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'DesAt' column
        '''</summary>
        Public Overloads Property DesAt() As String
            Get
                ' DesAt and DesAtt further down are separate columns with separate descriptors.
                ' Swapping one for the other reads or writes a different cell without any error.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.DesAtColumn), dtIMP_001.DesAtColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.DesAtColumn), value, dtIMP_001.DesAtColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'Tassazione' column
        '''</summary>
        Public Overloads Property Tassazione() As Short
            Get
                ' Short columns are read through GetFieldShort and returned as Short, whose range
                ' is -32768 to 32767. Assigning the result to an Integer widens it without loss.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.TassazioneColumn), dtIMP_001.TassazioneColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                ' A caller holding an Integer must narrow it first, and under Option Strict that
                ' conversion must be explicit, e.g. Tassazione = CShort(3). CShort throws
                ' OverflowException for a value such as 40000, which is outside the Short range.
                MyBase.SetField(MyBase.Item(dtIMP_001.TassazioneColumn), value, dtIMP_001.TassazioneColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'Trasparenza' column
        '''</summary>
        Public Overloads Property Trasparenza() As String
            Get
                ' The column name comes from the descriptor's ColumnName rather than a string
                ' literal, so the name passed to the helper always matches the column's definition
                ' in dtIMP_001.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.TrasparenzaColumn), dtIMP_001.TrasparenzaColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.TrasparenzaColumn), value, dtIMP_001.TrasparenzaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'GeneraScCont' column
        '''</summary>
        Public Overloads Property GeneraScCont() As Short
            Get
                ' GeneraScCont is typed Short, unlike the string columns around it, so callers
                ' compare it with numbers, not text.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.GeneraScContColumn), dtIMP_001.GeneraScContColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dtIMP_001.GeneraScContColumn), value, dtIMP_001.GeneraScContColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'TassCons' column
        '''</summary>
        Public Overloads Property TassCons() As String
            Get
                ' TassCons is read the same way as every other String property; no conversion or
                ' default is applied in this class.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.TassConsColumn), dtIMP_001.TassConsColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.TassConsColumn), value, dtIMP_001.TassConsColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'Trust' column
        '''</summary>
        Public Overloads Property Trust() As String
            Get
                ' Trust uses the same get and set pair as the other String columns, each tied only
                ' to its own descriptor.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.TrustColumn), dtIMP_001.TrustColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.TrustColumn), value, dtIMP_001.TrustColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'RegimeSIIQ' column
        '''</summary>
        Public Overloads Property RegimeSIIQ() As String
            Get
                ' RegimeSIIQ is a String column and gets no flag overload, the same as every
                ' non-decimal property here.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.RegimeSIIQColumn), dtIMP_001.RegimeSIIQColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.RegimeSIIQColumn), value, dtIMP_001.RegimeSIIQColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'FlagIAnnoFisc' column
        '''</summary>
        Public Overloads Property FlagIAnnoFisc() As Short
            Get
                ' FlagIAnnoFisc and FlagIAnnoDed are typed Short, while NonInviareMail below is
                ' typed String. Code testing these columns must use numeric comparison for the
                ' first two and text comparison for the third.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.FlagIAnnoFiscColumn), dtIMP_001.FlagIAnnoFiscColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                ' Writing this column touches only its own cell; FlagIAnnoDed is left unchanged.
                MyBase.SetField(MyBase.Item(dtIMP_001.FlagIAnnoFiscColumn), value, dtIMP_001.FlagIAnnoFiscColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'FlagIAnnoDed' column
        '''</summary>
        Public Overloads Property FlagIAnnoDed() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.FlagIAnnoDedColumn), dtIMP_001.FlagIAnnoDedColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                ' The Short value is handed to SetField exactly as given; this class does no range
                ' or allowed-value checking.
                MyBase.SetField(MyBase.Item(dtIMP_001.FlagIAnnoDedColumn), value, dtIMP_001.FlagIAnnoDedColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'RicStorico' column
        '''</summary>
        Public Overloads Property RicStorico() As Short
            Get
                ' RicStorico follows the same Short read path as the other numeric flags, through
                ' GetFieldShort with the cell and its column name.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.RicStoricoColumn), dtIMP_001.RicStoricoColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dtIMP_001.RicStoricoColumn), value, dtIMP_001.RicStoricoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'CalcIres' column
        '''</summary>
        Public Overloads Property CalcIres() As Short
            Get
                ' CalcIres and CalcIrap are independent Short columns. Reading or writing one does
                ' not affect the other.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.CalcIresColumn), dtIMP_001.CalcIresColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dtIMP_001.CalcIresColumn), value, dtIMP_001.CalcIresColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'CalcIrap' column
        '''</summary>
        Public Overloads Property CalcIrap() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.CalcIrapColumn), dtIMP_001.CalcIrapColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                ' Assigning CalcIrap does not change CalcDispIrap or DispIrap; each setter writes
                ' only the column named in its own SetField call.
                MyBase.SetField(MyBase.Item(dtIMP_001.CalcIrapColumn), value, dtIMP_001.CalcIrapColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'EMail' column
        '''</summary>
        Public Overloads Property EMail() As String
            Get
                ' EMail is read as plain String; no format of the text is checked here.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.EMailColumn), dtIMP_001.EMailColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' No validation happens before SetField, so any string the caller assigns reaches
                ' the base helper unchanged.
                MyBase.SetField(MyBase.Item(dtIMP_001.EMailColumn), value, dtIMP_001.EMailColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'NonInviareMail' column
        '''</summary>
        Public Overloads Property NonInviareMail() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.NonInviareMailColumn), dtIMP_001.NonInviareMailColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' NonInviareMail is written as text, so a caller setting it must supply a String,
                ' not a Short as with the Flag columns above.
                MyBase.SetField(MyBase.Item(dtIMP_001.NonInviareMailColumn), value, dtIMP_001.NonInviareMailColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'Filler01' column
        '''</summary>
        Public Overloads Property Filler01() As String
            Get
                ' Filler01 is accessed exactly like the other String columns, through its own
                ' descriptor in dtIMP_001.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.Filler01Column), dtIMP_001.Filler01Column.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.Filler01Column), value, dtIMP_001.Filler01Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'AttCess' column
        '''</summary>
        Public Overloads Property AttCess() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.AttCessColumn), dtIMP_001.AttCessColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' The AttCess setter passes the current cell, the new string and the column name,
                ' in the same order every other setter uses.
                MyBase.SetField(MyBase.Item(dtIMP_001.AttCessColumn), value, dtIMP_001.AttCessColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'CodReg' column
        '''</summary>
        Public Overloads Property CodReg() As String
            Get
                ' CodReg and CodRegOld are distinct columns. Setting CodReg leaves CodRegOld
                ' unchanged, because this setter writes only its own cell.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.CodRegColumn), dtIMP_001.CodRegColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.CodRegColumn), value, dtIMP_001.CodRegColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'CodAtt' column
        '''</summary>
        Public Overloads Property CodAtt() As String
            Get
                ' CodAtt is read through GetFieldString with its own descriptor; it shares no
                ' state with CodReg or DesAtt.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.CodAttColumn), dtIMP_001.CodAttColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.CodAttColumn), value, dtIMP_001.CodAttColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'DesAtt' column
        '''</summary>
        Public Overloads Property DesAtt() As String
            Get
                ' DesAtt is the column with the doubled t; DesAt above is a different cell.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.DesAttColumn), dtIMP_001.DesAttColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.DesAttColumn), value, dtIMP_001.DesAttColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'TipoCont' column
        '''</summary>
        Public Overloads Property TipoCont() As Short
            Get
                ' TipoCont is returned as Short through GetFieldShort, the same as the other
                ' numeric code columns in this row.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.TipoContColumn), dtIMP_001.TipoContColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dtIMP_001.TipoContColumn), value, dtIMP_001.TipoContColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'ImpCon' column
        '''</summary>
        Public Overloads Property ImpCon() As String
            Get
                ' ImpCon is typed String even though its neighbours TipoCont and StatoDiv are
                ' Short, so it is handled as text.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.ImpConColumn), dtIMP_001.ImpConColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.ImpConColumn), value, dtIMP_001.ImpConColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'StatoDiv' column
        '''</summary>
        Public Overloads Property StatoDiv() As Short
            Get
                ' StatoDiv and StatoPF are separate Short columns read in the same way.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.StatoDivColumn), dtIMP_001.StatoDivColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dtIMP_001.StatoDivColumn), value, dtIMP_001.StatoDivColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'StatoPF' column
        '''</summary>
        Public Overloads Property StatoPF() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.StatoPFColumn), dtIMP_001.StatoPFColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                ' As with every Short setter here, a value that is already Short needs no
                ' conversion, while an Integer must be narrowed by the caller.
                MyBase.SetField(MyBase.Item(dtIMP_001.StatoPFColumn), value, dtIMP_001.StatoPFColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'Regione' column
        '''</summary>
        Public Overloads Property Regione() As String
            Get
                ' Regione is read as String through the same GetFieldString path as the other text
                ' columns.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.RegioneColumn), dtIMP_001.RegioneColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.RegioneColumn), value, dtIMP_001.RegioneColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'CalcDispIrap' column
        '''</summary>
        Public Overloads Property CalcDispIrap() As Short
            Get
                ' CalcDispIrap is a Short column, while DispIrap below holds text. The two names
                ' look alike, but their types and cells differ.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.CalcDispIrapColumn), dtIMP_001.CalcDispIrapColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dtIMP_001.CalcDispIrapColumn), value, dtIMP_001.CalcDispIrapColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'CodSog' column
        '''</summary>
        Public Overloads Property CodSog() As Short
            Get
                ' CodSog is returned as Short, so a caller expecting an Integer code gets a
                ' widened copy with no loss.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.CodSogColumn), dtIMP_001.CodSogColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dtIMP_001.CodSogColumn), value, dtIMP_001.CodSogColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'DispIrap' column
        '''</summary>
        Public Overloads Property DispIrap() As String
            Get
                ' DispIrap is read as String, unlike CalcDispIrap above, which is Short.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.DispIrapColumn), dtIMP_001.DispIrapColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.DispIrapColumn), value, dtIMP_001.DispIrapColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'Situaz' column
        '''</summary>
        Public Overloads Property Situaz() As String
            Get
                ' Situaz is read through GetFieldString like every other String property in this
                ' row.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.SituazColumn), dtIMP_001.SituazColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_001.SituazColumn), value, dtIMP_001.SituazColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'Natura' column
        '''</summary>
        Public Overloads Property Natura() As Short
            Get
                ' Natura is another Short column, read through GetFieldShort with its own column
                ' name.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.NaturaColumn), dtIMP_001.NaturaColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dtIMP_001.NaturaColumn), value, dtIMP_001.NaturaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Return the value of the 'CodRegOld' column
        '''</summary>
        Public Overloads Property CodRegOld() As String
            Get
                ' CodRegOld is read from its own cell, separate from CodReg; reading it never
                ' reflects a later assignment to CodReg.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.CodRegOldColumn), dtIMP_001.CodRegOldColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' Assigning CodRegOld goes through the same SetField call shape as the rest of the
                ' row, so any change tracking SetField does applies here too.
                MyBase.SetField(MyBase.Item(dtIMP_001.CodRegOldColumn), value, dtIMP_001.CodRegOldColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
