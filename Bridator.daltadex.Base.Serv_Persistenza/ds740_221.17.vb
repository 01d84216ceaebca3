' Adds typed accessors to the row class of the ds740_221 dataset, so callers read and write each
' column of a 740_221 row as a Short, String, Decimal or Integer instead of an untyped cell. Each
' getter takes the row's current cell, found through the matching column object on dt740_221, and
' hands it with the column name to a typed reader inherited from DataRowBase. Each setter passes
' the current cell, the new value and the column name to SetField. Each Decimal column has two
' forms: a parameterless property that reads with the flag fixed to False, and a read-only
' overload that forwards a flag the caller chooses. Only the RipDati setter checks its input
' before writing.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_221
    Inherits DataSetBase

    Partial Public Class _740_221Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''Property for NumIns265
        '''Strutturato come: SMALLINT - IMPORTO 5 caratteri.
        Public Property NumIns265() As Short
            Get
                ' Reads through GetFieldShort from the base row class, passing both the cell value
                ' and the column name so the conversion happens in one shared place. NumIns266 and
                ' NumIns261 below follow the same pattern on their own columns.
                Return GetFieldShort(Me(dt740_221.NumIns265Column), dt740_221.NumIns265Column.ColumnName)
            End Get
            Set(value As Short)
                ' Writes through SetField instead of assigning Me(column) directly. It hands
                ' SetField the current cell as well as the new value and the column name, so
                ' whatever handling the base class applies on writes covers this column too.
                SetField(Me(dt740_221.NumIns265Column), value, dt740_221.NumIns265Column.ColumnName)
            End Set
        End Property

        '''Property for NumIns266
        '''Strutturato come: SMALLINT - IMPORTO 5 caratteri.
        Public Property NumIns266() As Short
            Get
                Return GetFieldShort(Me(dt740_221.NumIns266Column), dt740_221.NumIns266Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt740_221.NumIns266Column), value, dt740_221.NumIns266Column.ColumnName)
            End Set
        End Property

        '''Property for NumIns261
        '''Strutturato come: SMALLINT - IMPORTO 5 caratteri.
        Public Property NumIns261() As Short
            Get
                Return GetFieldShort(Me(dt740_221.NumIns261Column), dt740_221.NumIns261Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt740_221.NumIns261Column), value, dt740_221.NumIns261Column.ColumnName)
            End Set
        End Property

        '''Property for StampataxZoom
        '''Strutturato come: bool - 1 carattere.
        Public Property StampataxZoom() As String
            Get
                ' The value is read and written as a String through GetFieldString, even though
                ' the header describes a one-character flag. Callers therefore work with text, not
                ' Boolean values. ScaricataxZoom below is handled the same way.
                Return GetFieldString(Me(dt740_221.StampataxZoomColumn), dt740_221.StampataxZoomColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_221.StampataxZoomColumn), value, dt740_221.StampataxZoomColumn.ColumnName)
            End Set
        End Property

        '''Property for ScaricataxZoom
        '''Strutturato come: bool - 1 carattere.
        Public Property ScaricataxZoom() As String
            Get
                Return GetFieldString(Me(dt740_221.ScaricataxZoomColumn), dt740_221.ScaricataxZoomColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_221.ScaricataxZoomColumn), value, dt740_221.ScaricataxZoomColumn.ColumnName)
            End Set
        End Property

        '''Property for LD781_RedSportDilInd
        '''Strutturato come: dec - FORMATO VALUTA 15+4 caratteri.
        Public Property LD781_RedSportDilInd() As Decimal
            Get
                ' The parameterless form fixes the third GetFieldDec argument to False, so reading
                ' LD781_RedSportDilInd gives the same result as reading
                ' LD781_RedSportDilInd(False).
                Return GetFieldDec(Me(dt740_221.LD781_RedSportDilIndColumn), dt740_221.LD781_RedSportDilIndColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_221.LD781_RedSportDilIndColumn), value, dt740_221.LD781_RedSportDilIndColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload on the same column. It has no setter, so writes still go through the
        ''' parameterless property. Its only difference is that the caller's bolNegative value is
        ''' passed to GetFieldDec in place of the fixed False.
        ''' </summary>
        Public ReadOnly Property LD781_RedSportDilInd(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD781_RedSportDilIndColumn), dt740_221.LD781_RedSportDilIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''Property for LD782_RedDilUnderInd
        '''Strutturato come: dec - FORMATO VALUTA 15+4 caratteri.
        Public Property LD782_RedDilUnderInd() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD782_RedDilUnderIndColumn), dt740_221.LD782_RedDilUnderIndColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_221.LD782_RedDilUnderIndColumn), value, dt740_221.LD782_RedDilUnderIndColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other LD overloads, this one shares its column and stored value with the
        ''' parameterless LD782_RedDilUnderInd and changes only the flag forwarded to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property LD782_RedDilUnderInd(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD782_RedDilUnderIndColumn), dt740_221.LD782_RedDilUnderIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''Property for LD783_RedSportInd
        '''Strutturato come: dec - FORMATO VALUTA 15+4 caratteri.
        Public Property LD783_RedSportInd() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD783_RedSportIndColumn), dt740_221.LD783_RedSportIndColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_221.LD783_RedSportIndColumn), value, dt740_221.LD783_RedSportIndColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD783_RedSportInd(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD783_RedSportIndColumn), dt740_221.LD783_RedSportIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''Property for LD784_RedSportDilDet
        '''Strutturato come: dec - FORMATO VALUTA 15+4 caratteri.
        Public Property LD784_RedSportDilDet() As Decimal
            Get
                ' The determined-income columns LD784 to LD786 repeat the same three accessors as
                ' LD781 to LD783, each pointing at its own dt740_221 column. A read through either
                ' form never changes the stored value.
                Return GetFieldDec(Me(dt740_221.LD784_RedSportDilDetColumn), dt740_221.LD784_RedSportDilDetColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_221.LD784_RedSportDilDetColumn), value, dt740_221.LD784_RedSportDilDetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD784_RedSportDilDet(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD784_RedSportDilDetColumn), dt740_221.LD784_RedSportDilDetColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''Property for LD785_RedDilUnderDet
        '''Strutturato come: dec - FORMATO VALUTA 15+4 caratteri.
        Public Property LD785_RedDilUnderDet() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD785_RedDilUnderDetColumn), dt740_221.LD785_RedDilUnderDetColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_221.LD785_RedDilUnderDetColumn), value, dt740_221.LD785_RedDilUnderDetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD785_RedDilUnderDet(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD785_RedDilUnderDetColumn), dt740_221.LD785_RedDilUnderDetColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''Property for LD786_RedSportDet
        '''Strutturato come: dec - FORMATO VALUTA 15+4 caratteri.
        Public Property LD786_RedSportDet() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD786_RedSportDetColumn), dt740_221.LD786_RedSportDetColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_221.LD786_RedSportDetColumn), value, dt740_221.LD786_RedSportDetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD786_RedSportDet(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD786_RedSportDetColumn), dt740_221.LD786_RedSportDetColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''Property for LD651_RedSetTur
        '''Strutturato come: dec - FORMATO VALUTA 15+4 caratteri.
        Public Property LD651_RedSetTur() As Decimal
            Get
                ' The LD65x group keeps the same shape: a read/write Decimal property with a fixed
                ' False flag, plus a read-only overload that forwards bolNegative. A new decimal
                ' column in this row needs both accessors pointing at its column for callers to
                ' get both forms.
                Return GetFieldDec(Me(dt740_221.LD651_RedSetTurColumn), dt740_221.LD651_RedSetTurColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_221.LD651_RedSetTurColumn), value, dt740_221.LD651_RedSetTurColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD651_RedSetTur(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD651_RedSetTurColumn), dt740_221.LD651_RedSetTurColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''Property for LD652_ManceAssogSost
        '''Strutturato come: dec - FORMATO VALUTA 15+4 caratteri.
        Public Property LD652_ManceAssogSost() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD652_ManceAssogSostColumn), dt740_221.LD652_ManceAssogSostColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_221.LD652_ManceAssogSostColumn), value, dt740_221.LD652_ManceAssogSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD652_ManceAssogSost(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD652_ManceAssogSostColumn), dt740_221.LD652_ManceAssogSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''Property for LD653_ImpostaSost
        '''Strutturato come: dec - FORMATO VALUTA 15+4 caratteri.
        Public Property LD653_ImpostaSost() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD653_ImpostaSostColumn), dt740_221.LD653_ImpostaSostColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_221.LD653_ImpostaSostColumn), value, dt740_221.LD653_ImpostaSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD653_ImpostaSost(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD653_ImpostaSostColumn), dt740_221.LD653_ImpostaSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''Property for LD655_ManceAssogOrd
        '''Strutturato come: dec - FORMATO VALUTA 15+4 caratteri.
        Public Property LD655_ManceAssogOrd() As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD655_ManceAssogOrdColumn), dt740_221.LD655_ManceAssogOrdColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_221.LD655_ManceAssogOrdColumn), value, dt740_221.LD655_ManceAssogOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD655_ManceAssogOrd(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_221.LD655_ManceAssogOrdColumn), dt740_221.LD655_ManceAssogOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''Property for RipDati
        '''Strutturato come: bool - 1 carattere.
        Public Property RipDati() As Short
            Get
                ' Although the header describes a bool, the column is exposed as a Short read by
                ' GetFieldShort, and 0 and 1 are the values the setter accepts.
                Return GetFieldShort(Me(dt740_221.RipDatiColumn), dt740_221.RipDatiColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The check is a substring test of the value's text against "0|1". The value 0
                ' gives "0" and 1 gives "1", and both are found. The values 2, -1 and 10 give "2",
                ' "-1" and "10", none of which occur in that string, so only 0 and 1 pass.
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value shows a message box naming the value and the RipDati
                    ' column, then leaves the cell untouched. The setter raises no exception of
                    ' its own, so calling code keeps running and sees the old value on the next
                    ' read.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipDati della tabella 740_221", value.ToString))
                Else
                    ' Reached only for accepted values, so writes through this property store
                    ' nothing but 0 or 1 in RipDati.
                    SetField(Me(dt740_221.RipDatiColumn), value, dt740_221.RipDatiColumn.ColumnName)
                End If
            End Set
        End Property

        '''Property for Sys_NumArc
        Public Property Sys_NumArc() As String
            Get
                ' Read as a String through GetFieldString, with no length or format check in this
                ' class. The setter below likewise passes any string straight to SetField.
                Return GetFieldString(Me(dt740_221.Sys_NumArcColumn), dt740_221.Sys_NumArcColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_221.Sys_NumArcColumn), value, dt740_221.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        '''Property for Sys_Identity
        Public Property Sys_Identity() As Integer
            Get
                ' Read as an Integer through GetFieldInt. Its setter below is public like the
                ' others, so nothing in this class stops a caller from overwriting the value.
                Return GetFieldInt(Me(dt740_221.Sys_IdentityColumn), dt740_221.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                SetField(Me(dt740_221.Sys_IdentityColumn), value, dt740_221.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        '''Property for Sys_NumDic
        Public Property Sys_NumDic() As Integer
            Get
                ' Like Sys_Identity, the value comes back as an Integer from GetFieldInt and is
                ' written without any check through SetField.
                Return GetFieldInt(Me(dt740_221.Sys_NumDicColumn), dt740_221.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                SetField(Me(dt740_221.Sys_NumDicColumn), value, dt740_221.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
