' Adds typed accessors to the row class of the ds740_221 data set, so callers read and write each
' column of the row by property instead of by column name. Each accessor looks up its DataColumn
' on the row's dt740_221 table member and reads the cell through the DataRow indexer. It then
' hands that value and the column name to a helper inherited from DataRowBase (GetFieldDec,
' GetFieldShort, GetFieldString or SetField), which does the conversion and storage. Every Decimal
' column except LD457_LDPensOrfNoCI comes as a pair: a read/write property and a read-only
' overload taking a Boolean that is forwarded to GetFieldDec. The LD390_CodTratt setter is the
' only accessor that checks its input before writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_221
    Inherits DataSetBase

    Partial Public Class _740_221Row
        Inherits DataRowBase

        ''' <summary>
        ''' This is the template for the Decimal columns. The getter passes the stored cell value,
        ''' the column's name and False to GetFieldDec. The setter passes the stored cell value, the
        ''' new value and the name to SetField. The name is read from ColumnName at run time rather
        ''' than written as a literal, so these calls follow whatever name the table gives the
        ''' column.
        ''' </summary>
        Public Property LD383_CompErog() As Decimal
            Get
                ' Me(column) returns the row's current value for that column as Object, which can
                ' be DBNull. Turning it into a Decimal is left entirely to GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt740_221.LD383_CompErogColumn), Me.dt740_221.LD383_CompErogColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' SetField receives the cell's current value as well as the new one, so the base
                ' routine has both when it stores the Decimal. The write goes through that helper
                ' rather than assigning through the indexer.
                Me.SetField(Me(Me.dt740_221.LD383_CompErogColumn), value, Me.dt740_221.LD383_CompErogColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload is distinguished from the property above only by its Boolean
        ''' parameter. It reads the same column and forwards bolNegative instead of the fixed False,
        ''' so LD383_CompErog(False) returns the same as LD383_CompErog. It has no setter, so
        ''' assignments must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property LD383_CompErog(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD383_CompErogColumn), Me.dt740_221.LD383_CompErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This and the Decimal pairs down to LD456_RFTemDet follow the template described at
        ''' LD383_CompErog. They differ only in which column member of dt740_221 they address.
        ''' </summary>
        Public Property LD384_DetrFruita() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD384_DetrFruitaColumn), Me.dt740_221.LD384_DetrFruitaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD384_DetrFruitaColumn), value, Me.dt740_221.LD384_DetrFruitaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD384_DetrFruita(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD384_DetrFruitaColumn), Me.dt740_221.LD384_DetrFruitaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each pair references its column six times: twice in the getter, twice in the setter and
        ''' twice in the overload. Copying a pair for another column means changing all six, or
        ''' reads and writes will silently hit different cells.
        ''' </summary>
        Public Property LD385_DetrNonFruita() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD385_DetrNonFruitaColumn), Me.dt740_221.LD385_DetrNonFruitaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD385_DetrNonFruitaColumn), value, Me.dt740_221.LD385_DetrNonFruitaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD385_DetrNonFruita(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD385_DetrNonFruitaColumn), Me.dt740_221.LD385_DetrNonFruitaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a Short column with no Boolean overload, because GetFieldShort takes no flag.
        ''' Its setter is the only one in this class that filters values before writing.
        ''' </summary>
        Public Property LD390_CodTratt() As Short
            Get
                ' GetFieldShort receives only the current cell value and the column name.
                Return Me.GetFieldShort(Me(Me.dt740_221.LD390_CodTrattColumn), Me.dt740_221.LD390_CodTrattColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the text "0|1|2". Value 1 becomes "1", which is
                ' found, so it is accepted. Value 12 becomes "12", which is not found because each
                ' digit in the text is separated by a bar. Value -1 becomes "-1", also not found.
                ' Only 0, 1 and 2 pass.
                If "0|1|2".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_221.LD390_CodTrattColumn), value, Me.dt740_221.LD390_CodTrattColumn.ColumnName)
                Else
                    ' On rejection nothing is written: the column keeps its previous value and no
                    ' exception is raised. The only signal is a modal message box naming the value
                    ' and the column, and the setter does not return until that dialog is
                    ' dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LD390_CodTratt della tabella 740_221", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' LD391_TrattErog to LD395_TrattRecupSuc follow the same Decimal pair template. None
        ''' applies a check like LD390_CodTratt's, so any Decimal goes straight to SetField.
        ''' </summary>
        Public Property LD391_TrattErog() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD391_TrattErogColumn), Me.dt740_221.LD391_TrattErogColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD391_TrattErogColumn), value, Me.dt740_221.LD391_TrattErogColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD391_TrattErog(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD391_TrattErogColumn), Me.dt740_221.LD391_TrattErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD392_TrattNoErog() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD392_TrattNoErogColumn), Me.dt740_221.LD392_TrattNoErogColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD392_TrattNoErogColumn), value, Me.dt740_221.LD392_TrattNoErogColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD392_TrattNoErog(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD392_TrattNoErogColumn), Me.dt740_221.LD392_TrattNoErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD393_TrattRecup() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD393_TrattRecupColumn), Me.dt740_221.LD393_TrattRecupColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD393_TrattRecupColumn), value, Me.dt740_221.LD393_TrattRecupColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD393_TrattRecup(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD393_TrattRecupColumn), Me.dt740_221.LD393_TrattRecupColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD394_TrattDaRecup() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD394_TrattDaRecupColumn), Me.dt740_221.LD394_TrattDaRecupColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD394_TrattDaRecupColumn), value, Me.dt740_221.LD394_TrattDaRecupColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD394_TrattDaRecup(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD394_TrattDaRecupColumn), Me.dt740_221.LD394_TrattDaRecupColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD395_TrattRecupSuc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD395_TrattRecupSucColumn), Me.dt740_221.LD395_TrattRecupSucColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD395_TrattRecupSucColumn), value, Me.dt740_221.LD395_TrattRecupSucColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD395_TrattRecupSuc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD395_TrattRecupSucColumn), Me.dt740_221.LD395_TrattRecupSucColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here to LD442_ContrVerNoDed the pairs again follow the Decimal template. Each
        ''' property stores its own column only, and nothing in this class computes one column from
        ''' another, so any totals among them have to be kept consistent by the caller.
        ''' </summary>
        Public Property LD421_Versati() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD421_VersatiColumn), Me.dt740_221.LD421_VersatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD421_VersatiColumn), value, Me.dt740_221.LD421_VersatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD421_Versati(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD421_VersatiColumn), Me.dt740_221.LD421_VersatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD422_Dedotti() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD422_DedottiColumn), Me.dt740_221.LD422_DedottiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD422_DedottiColumn), value, Me.dt740_221.LD422_DedottiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD422_Dedotti(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD422_DedottiColumn), Me.dt740_221.LD422_DedottiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD423_NoDedotti() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD423_NoDedottiColumn), Me.dt740_221.LD423_NoDedottiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD423_NoDedottiColumn), value, Me.dt740_221.LD423_NoDedottiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD423_NoDedotti(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD423_NoDedottiColumn), Me.dt740_221.LD423_NoDedottiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD431_TotOneri() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD431_TotOneriColumn), Me.dt740_221.LD431_TotOneriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD431_TotOneriColumn), value, Me.dt740_221.LD431_TotOneriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD431_TotOneri(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD431_TotOneriColumn), Me.dt740_221.LD431_TotOneriColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD438_SomRestAnno() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD438_SomRestAnnoColumn), Me.dt740_221.LD438_SomRestAnnoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD438_SomRestAnnoColumn), value, Me.dt740_221.LD438_SomRestAnnoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD438_SomRestAnno(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD438_SomRestAnnoColumn), Me.dt740_221.LD438_SomRestAnnoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD439_ResAnnoPrec() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD439_ResAnnoPrecColumn), Me.dt740_221.LD439_ResAnnoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD439_ResAnnoPrecColumn), value, Me.dt740_221.LD439_ResAnnoPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD439_ResAnnoPrec(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD439_ResAnnoPrecColumn), Me.dt740_221.LD439_ResAnnoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD440_TotOneriNo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD440_TotOneriNoColumn), Me.dt740_221.LD440_TotOneriNoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD440_TotOneriNoColumn), value, Me.dt740_221.LD440_TotOneriNoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD440_TotOneriNo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD440_TotOneriNoColumn), Me.dt740_221.LD440_TotOneriNoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD441_ContrVerDed() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD441_ContrVerDedColumn), Me.dt740_221.LD441_ContrVerDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD441_ContrVerDedColumn), value, Me.dt740_221.LD441_ContrVerDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD441_ContrVerDed(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD441_ContrVerDedColumn), Me.dt740_221.LD441_ContrVerDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD442_ContrVerNoDed() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD442_ContrVerNoDedColumn), Me.dt740_221.LD442_ContrVerNoDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD442_ContrVerNoDedColumn), value, Me.dt740_221.LD442_ContrVerNoDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD442_ContrVerNoDed(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD442_ContrVerNoDedColumn), Me.dt740_221.LD442_ContrVerNoDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a String column with no overload. GetFieldString takes only the cell value and
        ''' name, and the setter hands the string to SetField unchanged, including Nothing if that
        ''' is what is assigned.
        ''' </summary>
        Public Property LD444_AssSan() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.LD444_AssSanColumn), Me.dt740_221.LD444_AssSanColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_221.LD444_AssSanColumn), value, Me.dt740_221.LD444_AssSanColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' LD455_RFTemIndet and the following LD456_RFTemDet are the last columns that have a
        ''' bolNegative overload.
        ''' </summary>
        Public Property LD455_RFTemIndet() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD455_RFTemIndetColumn), Me.dt740_221.LD455_RFTemIndetColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD455_RFTemIndetColumn), value, Me.dt740_221.LD455_RFTemIndetColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD455_RFTemIndet(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD455_RFTemIndetColumn), Me.dt740_221.LD455_RFTemIndetColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD456_RFTemDet() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD456_RFTemDetColumn), Me.dt740_221.LD456_RFTemDetColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD456_RFTemDetColumn), value, Me.dt740_221.LD456_RFTemDetColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LD456_RFTemDet(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD456_RFTemDetColumn), Me.dt740_221.LD456_RFTemDetColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike every other Decimal column in this class, this one has only the parameterless
        ''' form. Its getter therefore always passes False to GetFieldDec, and callers have no way
        ''' to supply the flag for this column.
        ''' </summary>
        Public Property LD457_LDPensOrfNoCI() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD457_LDPensOrfNoCIColumn), Me.dt740_221.LD457_LDPensOrfNoCIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_221.LD457_LDPensOrfNoCIColumn), value, Me.dt740_221.LD457_LDPensOrfNoCIColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
