' Gives typed read and write access to the columns of one row of the F24_001 table in this data
' set. Each property hands the raw cell value (Me(column)), the column from dtF24_001 and its name
' to a type-specific GetField helper when read, and to SetField when written. The Decimal and Long
' columns also have a read-only indexed overload that passes the caller's bolNegative flag, while
' the plain getter always passes False. Only the VariazioneCodFis setter checks its input,
' accepting just 0 or 1. The GetF24_xxxRows functions at the end reach the child rows of six
' tables through named relations.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase
    Partial Public Class _F24_001Row
        Inherits DataRowBase
        '-----------------------------------------------------------------
        Public Property CodComFisDic() As String
            Get
                ' Every property here has the same shape. The column object comes from dtF24_001,
                ' Me(column) fetches the raw cell value, and the column name is passed as well, so
                ' the helper gets both the value and a label for it. GetFieldString produces the
                ' String that callers see, and the handling of an unset cell is left to that
                ' helper.
                Return GetFieldString(Me(dtF24_001.CodComFisDicColumn), dtF24_001.CodComFisDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The write uses the same column and name pair as the getter, so a renamed or
                ' replaced column must be changed in both accessors to keep reads and writes on
                ' one cell.
                SetField(Me(dtF24_001.CodComFisDicColumn), value, dtF24_001.CodComFisDicColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property ComFisDic() As String
            Get
                Return GetFieldString(Me(dtF24_001.ComFisDicColumn), dtF24_001.ComFisDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.ComFisDicColumn), value, dtF24_001.ComFisDicColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property ProFisDic() As String
            Get
                Return GetFieldString(Me(dtF24_001.ProFisDicColumn), dtF24_001.ProFisDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.ProFisDicColumn), value, dtF24_001.ProFisDicColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property IndLegDic() As String
            Get
                Return GetFieldString(Me(dtF24_001.IndLegDicColumn), dtF24_001.IndLegDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.IndLegDicColumn), value, dtF24_001.IndLegDicColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property CapLegDic() As String
            Get
                Return GetFieldString(Me(dtF24_001.CapLegDicColumn), dtF24_001.CapLegDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.CapLegDicColumn), value, dtF24_001.CapLegDicColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property CodComLegDic() As String
            Get
                Return GetFieldString(Me(dtF24_001.CodComLegDicColumn), dtF24_001.CodComLegDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.CodComLegDicColumn), value, dtF24_001.CodComLegDicColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property ComLegDic() As String
            Get
                Return GetFieldString(Me(dtF24_001.ComLegDicColumn), dtF24_001.ComLegDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.ComLegDicColumn), value, dtF24_001.ComLegDicColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property ProLegDic() As String
            Get
                Return GetFieldString(Me(dtF24_001.ProLegDicColumn), dtF24_001.ProLegDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.ProLegDicColumn), value, dtF24_001.ProLegDicColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property CapSociale() As Decimal
            Get
                ' The parameterless getter fixes GetFieldDec's bolNegative argument to False.
                ' Callers that need the other behaviour use the indexed CapSociale(True) overload,
                ' which reads the same column.
                Return GetFieldDec(Me(dtF24_001.CapSocialeColumn), dtF24_001.CapSocialeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' CapSociale has only this one setter, because the flagged overload is read-only.
                ' The flag therefore affects reading only and never what is stored.
                SetField(Me(dtF24_001.CapSocialeColumn), value, dtF24_001.CapSocialeColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public ReadOnly Property CapSociale(ByVal bolNegative As Boolean) As Decimal
            Get
                ' VB picks the overload by argument count. CapSociale reads with False, and
                ' CapSociale(x) passes x unchanged to GetFieldDec. Both read the one
                ' CapSocialeColumn cell.
                Return GetFieldDec(Me(dtF24_001.CapSocialeColumn), dtF24_001.CapSocialeColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property VariazioneCodFis() As Int16
            Get
                ' The getter reads the column as Int16 through GetFieldShort and does no range
                ' check of its own. Any value already in the cell is returned whatever it is, even
                ' if it did not come through the validating setter.
                Return GetFieldShort(Me(dtF24_001.VariazioneCodFisColumn), dtF24_001.VariazioneCodFisColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                'Gestione della combo SITUAZIONI
                If ("0|1").Contains(value.ToString) = False Then
                    ' This runs when value.ToString is not a substring of "0|1", because the test
                    ' is a substring search and not a list lookup. Traced through: 0 gives "0" and
                    ' 1 gives "1", both found, while 2, -1 and 10 give "2", "-1" and "10", none
                    ' found. An Int16 never renders as "|", "0|" or "0|1", so only 0 and 1 pass.
                    ' Keep this in mind when extending the string: "10|2" would also accept 0 and
                    ' 1 through its substrings.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VariazioneCodFis della tabella F24_001", value.ToString()))
                    ' A rejected value is reported only by the modal message box. No exception is
                    ' raised and SetField is not called, so the cell keeps its previous value and
                    ' the caller carries on as if the assignment had worked.
                    Exit Property
                End If
                ' This line is reached only for 0 or 1, the values the combo tied to this column
                ' offers.
                SetField(Me(dtF24_001.VariazioneCodFisColumn), value, dtF24_001.VariazioneCodFisColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property Periodo() As String
            Get
                Return GetFieldString(Me(dtF24_001.PeriodoColumn), dtF24_001.PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.PeriodoColumn), value, dtF24_001.PeriodoColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property BolliPeriodo() As String
            Get
                Return GetFieldString(Me(dtF24_001.BolliPeriodoColumn), dtF24_001.BolliPeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.BolliPeriodoColumn), value, dtF24_001.BolliPeriodoColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property Filler08() As Long
            Get
                ' Filler08 is a Long column read through GetFieldlong with the flag fixed to
                ' False, following the same pattern as the Decimal CapSociale.
                Return GetFieldlong(Me(dtF24_001.Filler08Column), dtF24_001.Filler08Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The stored value is the Long passed in, and the Boolean flag plays no part in
                ' writing.
                SetField(Me(dtF24_001.Filler08Column), value, dtF24_001.Filler08Column.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        Public ReadOnly Property Filler08(ByVal bolNegative As Boolean) As Long
            Get
                ' This indexed, read-only overload of Filler08 reads the same column with a
                ' bolNegative chosen by the caller.
                Return GetFieldlong(Me(dtF24_001.Filler08Column), dtF24_001.Filler08Column.ColumnName, bolNegative)
            End Get
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property Filler09() As Decimal
            Get
                ' Filler09 repeats the Decimal pattern: the plain getter passes False, the
                ' overload below passes the caller's flag, and there is one setter.
                Return GetFieldDec(Me(dtF24_001.Filler09Column), dtF24_001.Filler09Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtF24_001.Filler09Column), value, dtF24_001.Filler09Column.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public ReadOnly Property Filler09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_001.Filler09Column), dtF24_001.Filler09Column.ColumnName, bolNegative)
            End Get

        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property StatoOTPF24IncPag() As Int16
            Get
                ' The five StatoOTPF24 properties, like NumIns_PF and StatoLav, are Int16 columns
                ' whose setters accept any Int16. In this class only VariazioneCodFis limits what
                ' may be written.
                Return GetFieldShort(Me(dtF24_001.StatoOTPF24IncPagColumn), dtF24_001.StatoOTPF24IncPagColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtF24_001.StatoOTPF24IncPagColumn), value, dtF24_001.StatoOTPF24IncPagColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property StatoOTPF24RevInc() As Int16
            Get
                Return GetFieldShort(Me(dtF24_001.StatoOTPF24RevIncColumn), dtF24_001.StatoOTPF24RevIncColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtF24_001.StatoOTPF24RevIncColumn), value, dtF24_001.StatoOTPF24RevIncColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property StatoOTPF24SommeIscr() As Int16
            Get
                Return GetFieldShort(Me(dtF24_001.StatoOTPF24SommeIscrColumn), dtF24_001.StatoOTPF24SommeIscrColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtF24_001.StatoOTPF24SommeIscrColumn), value, dtF24_001.StatoOTPF24SommeIscrColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property StatoOTPF24ElideInPa() As Int16
            Get
                Return GetFieldShort(Me(dtF24_001.StatoOTPF24ElideInPaColumn), dtF24_001.StatoOTPF24ElideInPaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtF24_001.StatoOTPF24ElideInPaColumn), value, dtF24_001.StatoOTPF24ElideInPaColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property StatoOTPF24ElideReIn() As Int16
            Get
                Return GetFieldShort(Me(dtF24_001.StatoOTPF24ElideReInColumn), dtF24_001.StatoOTPF24ElideReInColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtF24_001.StatoOTPF24ElideReInColumn), value, dtF24_001.StatoOTPF24ElideReInColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property Sys_NumArc() As String
            Get
                ' The Sys_ columns have full read and write access like every other column, and
                ' these accessors do not restrict assigning them.
                Return GetFieldString(Me(dtF24_001.Sys_NumArcColumn), dtF24_001.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.Sys_NumArcColumn), value, dtF24_001.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property Sys_Storico() As String
            Get
                Return GetFieldString(Me(dtF24_001.Sys_StoricoColumn), dtF24_001.Sys_StoricoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.Sys_StoricoColumn), value, dtF24_001.Sys_StoricoColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property Sys_Identity() As Integer
            Get
                ' Sys_Identity is the only Integer (Int32) column in this row, so it is read
                ' through GetFieldInt rather than GetFieldShort.
                Return GetFieldInt(Me(dtF24_001.Sys_IdentityColumn), dtF24_001.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dtF24_001.Sys_IdentityColumn), value, dtF24_001.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property Telefono() As String
            Get
                ' The telephone and fax fields are typed String rather than numeric, and their
                ' accessors do no format check.
                Return GetFieldString(Me(dtF24_001.TelefonoColumn), dtF24_001.TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.TelefonoColumn), value, dtF24_001.TelefonoColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property TelefonoComIva() As String
            Get
                Return GetFieldString(Me(dtF24_001.TelefonoComIvaColumn), dtF24_001.TelefonoComIvaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.TelefonoComIvaColumn), value, dtF24_001.TelefonoComIvaColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property TelefonoCom() As String
            Get
                Return GetFieldString(Me(dtF24_001.TelefonoComColumn), dtF24_001.TelefonoComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.TelefonoComColumn), value, dtF24_001.TelefonoComColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property FaxCom() As String
            Get
                Return GetFieldString(Me(dtF24_001.FaxComColumn), dtF24_001.FaxComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.FaxComColumn), value, dtF24_001.FaxComColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property NumIns_PF() As Int16
            Get
                Return GetFieldShort(Me(dtF24_001.NumIns_PFColumn), dtF24_001.NumIns_PFColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtF24_001.NumIns_PFColumn), value, dtF24_001.NumIns_PFColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property StatoLav() As Int16
            Get
                Return GetFieldShort(Me(dtF24_001.StatoLavColumn), dtF24_001.StatoLavColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtF24_001.StatoLavColumn), value, dtF24_001.StatoLavColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        '-----------------------------------------------------------------
        Public Property PaceFiscale() As String
            Get
                ' PaceFiscale is the last scalar column. The functions below navigate to child
                ' tables.
                Return GetFieldString(Me(dtF24_001.PaceFiscaleColumn), dtF24_001.PaceFiscaleColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_001.PaceFiscaleColumn), value, dtF24_001.PaceFiscaleColumn.ColumnName)
            End Set
        End Property
        '-----------------------------------------------------------------
        Public Overloads Function GetF24_003Rows() As _F24_003Row()
            ' The relation is looked up by its exact name in the parent table's ChildRelations.
            ' The base row is then asked for its children along that relation, and the DataRow
            ' array is cast to the typed row array. The name must match the relation as registered
            ' in the data set. The cast works only if the array GetChildRows returns really is of
            ' the typed row type.
            Return CType(MyBase.GetChildRows(MyBase.Table.ChildRelations("F24_001F24_003")), _F24_003Row())
        End Function
        ''' <summary>
        ''' Each GetF24_xxxRows function differs only in its relation name and row type. The
        ''' relation is resolved on every call, so the result reflects the children present at that
        ''' moment rather than a stored set.
        ''' </summary>
        Public Overloads Function GetF24_005Rows() As _F24_005Row()
            Return CType(MyBase.GetChildRows(MyBase.Table.ChildRelations("F24_001F24_005")), _F24_005Row())
        End Function
        ''' <summary>
        ''' Relation names join the parent table name and the child table name. For example,
        ''' F24_001F24_009 links this row to its _F24_009Row children.
        ''' </summary>
        Public Overloads Function GetF24_009Rows() As _F24_009Row()
            Return CType(MyBase.GetChildRows(MyBase.Table.ChildRelations("F24_001F24_009")), _F24_009Row())
        End Function
        Public Overloads Function GetF24_014Rows() As _F24_014Row()
            Return CType(MyBase.GetChildRows(MyBase.Table.ChildRelations("F24_001F24_014")), _F24_014Row())
        End Function
        Public Overloads Function GetF24_052Rows() As _F24_052Row()
            Return CType(MyBase.GetChildRows(MyBase.Table.ChildRelations("F24_001F24_052")), _F24_052Row())
        End Function
        ''' <summary>
        ''' Linking another child table to F24_001 means adding a matching function with the
        ''' relation's exact name and the right typed row array in the CType.
        ''' </summary>
        Public Overloads Function GetF24_088Rows() As _F24_088Row()
            Return CType(MyBase.GetChildRows(MyBase.Table.ChildRelations("F24_001F24_088")), _F24_088Row())
        End Function
    End Class
End Class
