' Exposes typed properties on the row class of the F24_014 table in the dsTraVer_Dichiarazione
' dataset, each property tied to exactly one column of that table. Every getter indexes the row
' with a column object taken from dtF24_014 and passes that cell value, together with the column's
' name, to a typed reader inherited from DataRowBase: GetFieldString, GetFieldShort or
' GetFieldDec. Every setter passes the cell, the new value and the column name to the generic
' SetField, with the type argument matching the property type. The properties keep no state of
' their own, so each read reflects whatever the underlying row holds at that moment. The three
' Decimal amounts also come in a read-only overload taking a Boolean that is forwarded to
' GetFieldDec; the plain form always forwards False.
Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_014Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' String column read and written through the same column object, so a value set here is
        ''' what the getter sees on the next read.
        ''' </summary>
        Public Property VerOrig() As String
            Get
                ' Me(column) returns the raw cell as Object, and the column name travels with it
                ' so the helper receives both the value and the column it came from.
                Return Me.GetFieldString(Me(Me.dtF24_014.VerOrigColumn), Me.dtF24_014.VerOrigColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The type argument Of String ties the write to the property's declared type; the
                ' same column object as the getter is used, so reads and writes never target
                ' different cells.
                Me.SetField(Of String)(Me(Me.dtF24_014.VerOrigColumn), value, Me.dtF24_014.VerOrigColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same string pattern as VerOrig; no check or conversion happens in the row class, so any
        ''' text the caller supplies reaches SetField unchanged.
        ''' </summary>
        Public Property Rigenerato() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RigeneratoColumn), Me.dtF24_014.RigeneratoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.RigeneratoColumn), value, Me.dtF24_014.RigeneratoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' SedeTAA1 and SedeTAA2 are separate columns with identical accessors; writing one never
        ''' touches the other.
        ''' </summary>
        Public Property SedeTAA1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SedeTAA1Column), Me.dtF24_014.SedeTAA1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.SedeTAA1Column), value, Me.dtF24_014.SedeTAA1Column.ColumnName)
            End Set
        End Property

        Public Property SedeTAA2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SedeTAA2Column), Me.dtF24_014.SedeTAA2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.SedeTAA2Column), value, Me.dtF24_014.SedeTAA2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as text rather than Boolean, so any marker value a caller uses is kept exactly as
        ''' passed and compared as a string elsewhere.
        ''' </summary>
        Public Property MailInviataModF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.MailInviataModF24Column), Me.dtF24_014.MailInviataModF24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.MailInviataModF24Column), value, Me.dtF24_014.MailInviataModF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Also a string column; nothing here restricts which values it may hold.
        ''' </summary>
        Public Property VerChiuso() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.VerChiusoColumn), Me.dtF24_014.VerChiusoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.VerChiusoColumn), value, Me.dtF24_014.VerChiusoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodUffACC and CodAttoACC below are independent string columns with the same get and set
        ''' shape.
        ''' </summary>
        Public Property CodUffACC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.CodUffACCColumn), Me.dtF24_014.CodUffACCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.CodUffACCColumn), value, Me.dtF24_014.CodUffACCColumn.ColumnName)
            End Set
        End Property

        Public Property CodAttoACC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.CodAttoACCColumn), Me.dtF24_014.CodAttoACCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.CodAttoACCColumn), value, Me.dtF24_014.CodAttoACCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of seven numbered string columns RateazACC1 to RateazACC7; no property here steps
        ''' through them by index, so a caller picks each one by name.
        ''' </summary>
        Public Property RateazACC1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RateazACC1Column), Me.dtF24_014.RateazACC1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.RateazACC1Column), value, Me.dtF24_014.RateazACC1Column.ColumnName)
            End Set
        End Property

        Public Property RateazACC2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RateazACC2Column), Me.dtF24_014.RateazACC2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.RateazACC2Column), value, Me.dtF24_014.RateazACC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third of the seven; its getter and setter differ from RateazACC1 only in the column
        ''' object used.
        ''' </summary>
        Public Property RateazACC3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RateazACC3Column), Me.dtF24_014.RateazACC3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.RateazACC3Column), value, Me.dtF24_014.RateazACC3Column.ColumnName)
            End Set
        End Property

        Public Property RateazACC4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RateazACC4Column), Me.dtF24_014.RateazACC4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.RateazACC4Column), value, Me.dtF24_014.RateazACC4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Fifth of the seven RateazACC columns, handled exactly like the others.
        ''' </summary>
        Public Property RateazACC5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RateazACC5Column), Me.dtF24_014.RateazACC5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.RateazACC5Column), value, Me.dtF24_014.RateazACC5Column.ColumnName)
            End Set
        End Property

        Public Property RateazACC6() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RateazACC6Column), Me.dtF24_014.RateazACC6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.RateazACC6Column), value, Me.dtF24_014.RateazACC6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last of the seven RateazACC columns; adding an eighth would need a new column on the
        ''' table as well as a new property here.
        ''' </summary>
        Public Property RateazACC7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RateazACC7Column), Me.dtF24_014.RateazACC7Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.RateazACC7Column), value, Me.dtF24_014.RateazACC7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DaVerOrig is its own column, separate from VerOrig at the top; reading or writing one
        ''' never changes the other.
        ''' </summary>
        Public Property DaVerOrig() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.DaVerOrigColumn), Me.dtF24_014.DaVerOrigColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.DaVerOrigColumn), value, Me.dtF24_014.DaVerOrigColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IdOperazione and IdOperazioneSemp below are distinct columns, so setting one never
        ''' updates the other.
        ''' </summary>
        Public Property IdOperazione() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.IdOperazioneColumn), Me.dtF24_014.IdOperazioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.IdOperazioneColumn), value, Me.dtF24_014.IdOperazioneColumn.ColumnName)
            End Set
        End Property

        Public Property IdOperazioneSemp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.IdOperazioneSempColumn), Me.dtF24_014.IdOperazioneSempColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.IdOperazioneSempColumn), value, Me.dtF24_014.IdOperazioneSempColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Start of the group of columns suffixed 01: Sezione, Tributo, Ente, Ravv, ImmVar, Acc,
        ''' Sal, NumImm, Rateaz, AnnoRif, Detraz, Debito and Credito; the 02 group further down
        ''' repeats the same pattern.
        ''' </summary>
        Public Property SezioneSemp01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SezioneSemp01Column), Me.dtF24_014.SezioneSemp01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.SezioneSemp01Column), value, Me.dtF24_014.SezioneSemp01Column.ColumnName)
            End Set
        End Property

        Public Property TributoSemp01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.TributoSemp01Column), Me.dtF24_014.TributoSemp01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.TributoSemp01Column), value, Me.dtF24_014.TributoSemp01Column.ColumnName)
            End Set
        End Property

        Public Property EnteSemp01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.EnteSemp01Column), Me.dtF24_014.EnteSemp01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.EnteSemp01Column), value, Me.dtF24_014.EnteSemp01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RavvSemp01, ImmVarSemp01, AccSemp01 and SalSemp01 are all string columns, so they are
        ''' stored as text whatever the caller puts in them.
        ''' </summary>
        Public Property RavvSemp01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RavvSemp01Column), Me.dtF24_014.RavvSemp01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.RavvSemp01Column), value, Me.dtF24_014.RavvSemp01Column.ColumnName)
            End Set
        End Property

        Public Property ImmVarSemp01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.ImmVarSemp01Column), Me.dtF24_014.ImmVarSemp01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.ImmVarSemp01Column), value, Me.dtF24_014.ImmVarSemp01Column.ColumnName)
            End Set
        End Property

        Public Property AccSemp01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AccSemp01Column), Me.dtF24_014.AccSemp01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.AccSemp01Column), value, Me.dtF24_014.AccSemp01Column.ColumnName)
            End Set
        End Property

        Public Property SalSemp01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SalSemp01Column), Me.dtF24_014.SalSemp01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.SalSemp01Column), value, Me.dtF24_014.SalSemp01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only Short column in this group, read through GetFieldShort rather than the string
        ''' or decimal readers.
        ''' </summary>
        Public Property NumImmSemp01() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_014.NumImmSemp01Column), Me.dtF24_014.NumImmSemp01Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The value is a Short, so a caller passing an Integer must keep it within -32768
                ' to 32767; for example, converting 40000 to Short raises an OverflowException
                ' before SetField is reached.
                Me.SetField(Of Short)(Me(Me.dtF24_014.NumImmSemp01Column), value, Me.dtF24_014.NumImmSemp01Column.ColumnName)
            End Set
        End Property

        Public Property RateazSemp01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RateazSemp01Column), Me.dtF24_014.RateazSemp01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.RateazSemp01Column), value, Me.dtF24_014.RateazSemp01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Kept as a String, so a year written here goes through no numeric check in this class.
        ''' </summary>
        Public Property AnnoRifSemp01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AnnoRifSemp01Column), Me.dtF24_014.AnnoRifSemp01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.AnnoRifSemp01Column), value, Me.dtF24_014.AnnoRifSemp01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter hard-codes False for the Boolean argument of GetFieldDec;
        ''' callers needing the other behaviour use the overload below.
        ''' </summary>
        Public Property DetrazSemp01() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DetrazSemp01Column), Me.dtF24_014.DetrazSemp01Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writing is only possible through this parameterless form, because the Boolean
                ' overload below is ReadOnly.
                Me.SetField(Of Decimal)(Me(Me.dtF24_014.DetrazSemp01Column), value, Me.dtF24_014.DetrazSemp01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB overloads the property by its parameter list: row.DetrazSemp01 binds to the
        ''' read-write form above, while row.DetrazSemp01(True) binds here and forwards the flag
        ''' unchanged to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property DetrazSemp01(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Identical to the plain getter apart from passing the caller's flag instead of
                ' False, so DetrazSemp01(False) and DetrazSemp01 go through the same call.
                Return Me.GetFieldDec(Me(Me.dtF24_014.DetrazSemp01Column), Me.dtF24_014.DetrazSemp01Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pairing as DetrazSemp01: a read-write property that passes False, plus a read-only
        ''' overload taking the flag.
        ''' </summary>
        Public Property DebitoSemp01() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebitoSemp01Column), Me.dtF24_014.DebitoSemp01Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dtF24_014.DebitoSemp01Column), value, Me.dtF24_014.DebitoSemp01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only companion of DebitoSemp01; assignment must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property DebitoSemp01(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebitoSemp01Column), Me.dtF24_014.DebitoSemp01Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third decimal amount of the 01 group, following the same two-property pattern as
        ''' DetrazSemp01 and DebitoSemp01.
        ''' </summary>
        Public Property CreditoSemp01() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.CreditoSemp01Column), Me.dtF24_014.CreditoSemp01Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dtF24_014.CreditoSemp01Column), value, Me.dtF24_014.CreditoSemp01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative as given; with False it behaves exactly like the parameterless
        ''' CreditoSemp01 getter.
        ''' </summary>
        Public ReadOnly Property CreditoSemp01(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.CreditoSemp01Column), Me.dtF24_014.CreditoSemp01Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First column of the 02 group; its accessors mirror SezioneSemp01 and differ only in the
        ''' column object used.
        ''' </summary>
        Public Property SezioneSemp02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SezioneSemp02Column), Me.dtF24_014.SezioneSemp02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.SezioneSemp02Column), value, Me.dtF24_014.SezioneSemp02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TributoSemp02 mirrors TributoSemp01 but reads and writes a separate column, so the two
        ''' slots never share a value.
        ''' </summary>
        Public Property TributoSemp02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.TributoSemp02Column), Me.dtF24_014.TributoSemp02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.TributoSemp02Column), value, Me.dtF24_014.TributoSemp02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' EnteSemp02 follows the same string pattern as EnteSemp01, on its own column.
        ''' </summary>
        Public Property EnteSemp02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.EnteSemp02Column), Me.dtF24_014.EnteSemp02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_014.EnteSemp02Column), value, Me.dtF24_014.EnteSemp02Column.ColumnName)
            End Set
        End Property
    End Class

End Class
