Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraVer_Dichiarazione

    Inherits DataSetBase

    Partial Public Class _F24_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter and setter of each property must name the same column. If one is edited
        ''' without the other, the property reads one cell and writes a different one.
        ''' </summary>
        Public Property IndResDic() As String
            Get
                ' The getter passes two things to GetFieldString: the cell's raw value, read
                ' through the row's default indexer with the table's column object, and that
                ' column's name. The String that comes back is whatever GetFieldString makes of
                ' the raw cell, including a null or empty one, because this property makes no
                ' check of its own.
                Return Me.GetFieldString(Me(dtF24_001.IndResDicColumn), dtF24_001.IndResDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter reads the cell's current value through the same indexer before the
                ' call, then hands that value, the new Value and the column name to SetField. The
                ' write happens inside SetField, so nothing here rejects Nothing, an empty string
                ' or an over-long string before it gets there.
                Me.SetField(Me(dtF24_001.IndResDicColumn), Value, dtF24_001.IndResDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Held as String, so a value such as 00118 keeps its leading zeros, where a numeric type
        ''' would store 118.
        ''' </summary>
        Public Property CapResDic() As String
            Get
                ' Reads the same way as IndResDic. This property adds no trimming or padding of
                ' its own, so any fixed width the value needs must be applied by whoever sets it.
                Return Me.GetFieldString(Me(dtF24_001.CapResDicColumn), dtF24_001.CapResDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No length or digit check happens at this point, so a caller can pass text such
                ' as "ABC" and it reaches SetField unchanged.
                Me.SetField(Me(dtF24_001.CapResDicColumn), Value, dtF24_001.CapResDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComResDic and ComResDic are separate columns, each set on its own. This row never
        ''' derives one from the other, so a code and its description can disagree unless the caller
        ''' writes both.
        ''' </summary>
        Public Property CodComResDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.CodComResDicColumn), dtF24_001.CodComResDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.CodComResDicColumn), Value, dtF24_001.CodComResDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value is read as plain text. Nothing here compares it with CodComResDic.
        ''' </summary>
        Public Property ComResDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.ComResDicColumn), dtF24_001.ComResDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.ComResDicColumn), Value, dtF24_001.ComResDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ProResDic is free text to this row, with no length or format rule enforced by the
        ''' property.
        ''' </summary>
        Public Property ProResDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.ProResDicColumn), dtF24_001.ProResDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.ProResDicColumn), Value, dtF24_001.ProResDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short range only, -32768 to 32767. A caller converting 40000 to this property fails with
        ''' OverflowException before SetField is reached, so wider values need a wider column and
        ''' property type.
        ''' </summary>
        Public Property Presenta() As Short
            Get
                ' The read goes through GetFieldShort instead of GetFieldString, so the raw cell
                ' is turned into a Short by that helper. This property does no conversion of its
                ' own.
                Return Me.GetFieldShort(Me(dtF24_001.PresentaColumn), dtF24_001.PresentaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is already a Short when it arrives, so any narrowing happens at the
                ' caller. Under Option Strict On, assigning an Integer needs an explicit CShort.
                ' With Option Strict Off the narrowing is implicit, and an out-of-range Integer
                ' fails there.
                Me.SetField(Me(dtF24_001.PresentaColumn), Value, dtF24_001.PresentaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodCAF is stored as text exactly as passed, with no check of length or characters in
        ''' this property.
        ''' </summary>
        Public Property CodCAF() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.CodCAFColumn), dtF24_001.CodCAFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.CodCAFColumn), Value, dtF24_001.CodCAFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The same Short limit as Presenta applies here: -32768 to 32767.
        ''' </summary>
        Public Property RifConv() As Short
            Get
                ' Reads through GetFieldShort, the same as Presenta.
                Return Me.GetFieldShort(Me(dtF24_001.RifConvColumn), dtF24_001.RifConvColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter follows the same pattern as the Short setter of Presenta: current
                ' cell, new Short value and column name go to SetField together.
                Me.SetField(Me(dtF24_001.RifConvColumn), Value, dtF24_001.RifConvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This code is kept as a String with no format validation here. A value of the wrong
        ''' length or with lowercase letters is passed on as given.
        ''' </summary>
        Public Property CodFisSocDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.CodFisSocDicColumn), dtF24_001.CodFisSocDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.CodFisSocDicColumn), Value, dtF24_001.CodFisSocDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag kept as text rather than Boolean. This row maps no values, so readers must compare
        ''' against the exact literal the writer stored.
        ''' </summary>
        Public Property NonInviareMail() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.NonInviareMailColumn), dtF24_001.NonInviareMailColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.NonInviareMailColumn), Value, dtF24_001.NonInviareMailColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' MailInviataTelem, MailInviataAnnIva and NonInviareMail are three independent text
        ''' columns. Setting one leaves the other two untouched, so this row allows any combination
        ''' of them, including contradictory ones.
        ''' </summary>
        Public Property MailInviataTelem() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.MailInviataTelemColumn), dtF24_001.MailInviataTelemColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.MailInviataTelemColumn), Value, dtF24_001.MailInviataTelemColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag text is read back exactly as GetFieldString returns it, so callers must compare
        ''' it with the literal the writer used.
        ''' </summary>
        Public Property MailInviataAnnIva() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.MailInviataAnnIvaColumn), dtF24_001.MailInviataAnnIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.MailInviataAnnIvaColumn), Value, dtF24_001.MailInviataAnnIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler columns are accessed exactly like the data columns, and this row places no rule
        ''' on their content.
        ''' </summary>
        Public Property Filler04() As String
            Get
                ' Each filler property names its own column object, so the order in which the
                ' properties appear in this class (04, 05, 01, 06, 07, 03) has no effect on which
                ' cell is read.
                Return Me.GetFieldString(Me(dtF24_001.Filler04Column), dtF24_001.Filler04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.Filler04Column), Value, dtF24_001.Filler04Column.ColumnName)
            End Set
        End Property

        Public Property Filler05() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.Filler05Column), dtF24_001.Filler05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.Filler05Column), Value, dtF24_001.Filler05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB identifiers ignore case. A property spelled Filler01 could therefore not be added
        ''' beside FILLER01, because the two names would clash.
        ''' </summary>
        Public Property FILLER01() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.FILLER01Column), dtF24_001.FILLER01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.FILLER01Column), Value, dtF24_001.FILLER01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Prefix and number sit in separate columns. This row never joins or checks them, so any
        ''' full number is assembled by the caller.
        ''' </summary>
        Public Property PreTelCom() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.PreTelComColumn), dtF24_001.PreTelComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.PreTelComColumn), Value, dtF24_001.PreTelComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The number is held as text, so a leading zero in a value such as "0123" survives, which
        ''' a numeric column would drop.
        ''' </summary>
        Public Property NumTelCom() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.NumTelComColumn), dtF24_001.NumTelComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.NumTelComColumn), Value, dtF24_001.NumTelComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The fax prefix and fax number, like the telephone pair, are two unrelated cells as far
        ''' as this row is concerned.
        ''' </summary>
        Public Property PreFaxCom() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.PreFaxComColumn), dtF24_001.PreFaxComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.PreFaxComColumn), Value, dtF24_001.PreFaxComColumn.ColumnName)
            End Set
        End Property

        Public Property NumFaxCom() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.NumFaxComColumn), dtF24_001.NumFaxComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.NumFaxComColumn), Value, dtF24_001.NumFaxComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Iva telephone pair is stored apart from PreTelCom and NumTelCom. Writing one pair
        ''' leaves the other pair exactly as it was.
        ''' </summary>
        Public Property PreTelComIva() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.PreTelComIvaColumn), dtF24_001.PreTelComIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.PreTelComIvaColumn), Value, dtF24_001.PreTelComIvaColumn.ColumnName)
            End Set
        End Property

        Public Property NumTelComIva() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.NumTelComIvaColumn), dtF24_001.NumTelComIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.NumTelComIvaColumn), Value, dtF24_001.NumTelComIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The same Short limit applies: a value outside -32768 to 32767 cannot be passed through
        ''' this property.
        ''' </summary>
        Public Property NatGiu() As Short
            Get
                ' Reads through GetFieldShort, the same as Presenta and RifConv.
                Return Me.GetFieldShort(Me(dtF24_001.NatGiuColumn), dtF24_001.NatGiuColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtF24_001.NatGiuColumn), Value, dtF24_001.NatGiuColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodAnaDic is a separate text column. No link to CodFisSocDic or any other code column is
        ''' kept by this row.
        ''' </summary>
        Public Property CodAnaDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.CodAnaDicColumn), dtF24_001.CodAnaDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.CodAnaDicColumn), Value, dtF24_001.CodAnaDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Change date kept as String with no parsing here. Comparing two values compares
        ''' characters, which matches time order only when every writer uses the same fixed-width
        ''' format.
        ''' </summary>
        Public Property DatVarCarDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DatVarCarDicColumn), dtF24_001.DatVarCarDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.DatVarCarDicColumn), Value, dtF24_001.DatVarCarDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarAnaDic and OraVarAnaDic are written separately, as with the DatVarCarDic and
        ''' OraVarCarDic pair. The same fixed-width concern applies if values are compared as text.
        ''' </summary>
        Public Property DatVarAnaDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DatVarAnaDicColumn), dtF24_001.DatVarAnaDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.DatVarAnaDicColumn), Value, dtF24_001.DatVarAnaDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodEst and DesEst are two independent cells. Changing the code does not refresh the
        ''' description, so a caller must write both to keep them matching.
        ''' </summary>
        Public Property CodEst() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.CodEstColumn), dtF24_001.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.CodEstColumn), Value, dtF24_001.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property DesEst() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DesEstColumn), dtF24_001.DesEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.DesEstColumn), Value, dtF24_001.DesEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumIdIva is plain text with no check of country prefix, length or characters at this
        ''' level.
        ''' </summary>
        Public Property NumIdIva() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.NumIdIvaColumn), dtF24_001.NumIdIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.NumIdIvaColumn), Value, dtF24_001.NumIdIvaColumn.ColumnName)
            End Set
        End Property

        Public Property Filler06() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.Filler06Column), dtF24_001.Filler06Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.Filler06Column), Value, dtF24_001.Filler06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Written independently of DatVarCarDic. Nothing in this row keeps the two in step, so a
        ''' caller updating one must update the other itself.
        ''' </summary>
        Public Property OraVarCarDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.OraVarCarDicColumn), dtF24_001.OraVarCarDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.OraVarCarDicColumn), Value, dtF24_001.OraVarCarDicColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.OraVarAnaDicColumn), dtF24_001.OraVarAnaDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.OraVarAnaDicColumn), Value, dtF24_001.OraVarAnaDicColumn.ColumnName)
            End Set
        End Property

        Public Property Filler07() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.Filler07Column), dtF24_001.Filler07Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.Filler07Column), Value, dtF24_001.Filler07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OraVar is a third time-like column, distinct from OraVarCarDic and OraVarAnaDic. Writing
        ''' any one of them leaves the other two as they were.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.OraVarColumn), dtF24_001.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.OraVarColumn), Value, dtF24_001.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Codif is stored as given. This property places no restriction on its values.
        ''' </summary>
        Public Property Codif() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.CodifColumn), dtF24_001.CodifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.CodifColumn), Value, dtF24_001.CodifColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DesAt is descriptive text with no length limit enforced by the property. Any column size
        ''' constraint would act inside the write, not here.
        ''' </summary>
        Public Property DesAt() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DesAtColumn), dtF24_001.DesAtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.DesAtColumn), Value, dtF24_001.DesAtColumn.ColumnName)
            End Set
        End Property

        Public Property Filler03() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.Filler03Column), dtF24_001.Filler03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_001.Filler03Column), Value, dtF24_001.Filler03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Error text is held as a plain String cell like any other column, so it is stored in the
        ''' row's data rather than kept apart from it.
        ''' </summary>
        Public Property TraErrorDCam() As String
            Get
                ' Reading returns only the latest message stored in the cell. No history of
                ' earlier errors is kept by this row.
                Return Me.GetFieldString(Me(dtF24_001.TraErrorDCamColumn), dtF24_001.TraErrorDCamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Assigning replaces the previous text entirely, because the setter does not
                ' append. A caller that wants to keep an earlier message must concatenate it into
                ' Value before assigning.
                Me.SetField(Me(dtF24_001.TraErrorDCamColumn), Value, dtF24_001.TraErrorDCamColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
