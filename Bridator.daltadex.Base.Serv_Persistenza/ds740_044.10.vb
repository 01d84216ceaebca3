' Extends the typed data set ds740_044 with strongly typed accessors on its row class, each
' mapping one column of the dt740_044 table to a property. Reads go through GetFieldlong or
' GetFieldShort and writes go through SetField(Of T), helpers inherited from DataRowBase. Each
' helper call gets the cell's current value, fetched with the DataRow indexer Me(column), together
' with the column's name. Most Int64 columns get two members: a read-write property, and a
' read-only overload taking bolNegative that forwards that flag to GetFieldlong. Situazione is the
' only Int16 column, has no overload, and its setter rejects values outside 0 to 3 before anything
' is written.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_044
    Inherits DataSetBase

Partial Public Class _740_044Row
        Inherits DataRowBase
		
		
#Region "RecuperoZESDiCui"

        ''' <summary>
        ''' The getter hands GetFieldlong the raw cell value and the column name. The setter hands
        ''' SetField(Of Int64) the current cell value, the new value and the column name, so any
        ''' handling of empty cells is left to those inherited helpers rather than done here.
        ''' </summary>
        Public Property RecuperoZESDiCui() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.RecuperoZESDiCuiColumn), Me.dt740_044.RecuperoZESDiCuiColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.RecuperoZESDiCuiColumn), Value, Me.dt740_044.RecuperoZESDiCuiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload distinguished only by its Boolean parameter: VB picks it when an argument is
        ''' supplied, as in row.RecuperoZESDiCui(True), and picks the plain property otherwise. It
        ''' reads the same column and only adds bolNegative to the GetFieldlong call, which is why
        ''' it has no setter.
        ''' </summary>
        Public ReadOnly Property RecuperoZESDiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.RecuperoZESDiCuiColumn), Me.dt740_044.RecuperoZESDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

        ''' <summary>
        ''' This pair sits outside any #Region block, which affects only editor folding. It uses the
        ''' same read-write pattern against ImpSostCPBColumn.
        ''' </summary>
        Public Property ImpSostCPB() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ImpSostCPBColumn), Me.dt740_044.ImpSostCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.ImpSostCPBColumn), Value, Me.dt740_044.ImpSostCPBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only variant of ImpSostCPB; it passes bolNegative through unchanged.
        ''' </summary>
        Public ReadOnly Property ImpSostCPB(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ImpSostCPBColumn), Me.dt740_044.ImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property


#Region "ImpSostCPBDiCui"

        ''' <summary>
        ''' ImpSostCPBDiCui has a column of its own. This setter neither compares nor adjusts it
        ''' against ImpSostCPB, so keeping the two consistent is up to the caller.
        ''' </summary>
        Public Property ImpSostCPBDiCui() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ImpSostCPBDiCuiColumn), Me.dt740_044.ImpSostCPBDiCuiColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.ImpSostCPBDiCuiColumn), Value, Me.dt740_044.ImpSostCPBDiCuiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as the read-write ImpSostCPBDiCui above, read with bolNegative added.
        ''' </summary>
        Public ReadOnly Property ImpSostCPBDiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ImpSostCPBDiCuiColumn), Me.dt740_044.ImpSostCPBDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "ReddAgeZES"

        ''' <summary>
        ''' Assigning a value that does not fit Int64 fails in the caller's conversion, before
        ''' SetField is reached, so the cell is not touched.
        ''' </summary>
        Public Property ReddAgeZES() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddAgeZESColumn), Me.dt740_044.ReddAgeZESColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.ReddAgeZESColumn), Value, Me.dt740_044.ReddAgeZESColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of ReddAgeZES, forwarding bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ReddAgeZES(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddAgeZESColumn), Me.dt740_044.ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "ReddAgeZESDiCui"

        ''' <summary>
        ''' ReddAgeZESDiCui is stored apart from ReddAgeZES, and writing either one leaves the other
        ''' as it was.
        ''' </summary>
        Public Property ReddAgeZESDiCui() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddAgeZESDiCuiColumn), Me.dt740_044.ReddAgeZESDiCuiColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.ReddAgeZESDiCuiColumn), Value, Me.dt740_044.ReddAgeZESDiCuiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads ReddAgeZESDiCuiColumn with bolNegative passed through.
        ''' </summary>
        Public ReadOnly Property ReddAgeZESDiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddAgeZESDiCuiColumn), Me.dt740_044.ReddAgeZESDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "ReddEsenteZFU"

        ''' <summary>
        ''' Same read-write pattern against ReddEsenteZFUColumn, with no checks before SetField.
        ''' </summary>
        Public Property ReddEsenteZFU() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddEsenteZFUColumn), Me.dt740_044.ReddEsenteZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.ReddEsenteZFUColumn), Value, Me.dt740_044.ReddEsenteZFUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload of ReddEsenteZFU adding bolNegative to the read.
        ''' </summary>
        Public ReadOnly Property ReddEsenteZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddEsenteZFUColumn), Me.dt740_044.ReddEsenteZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "ReddZFUDicuiColl"

        ''' <summary>
        ''' The column accessor must be named exactly ReddZFUDicuiCollColumn in all three calls
        ''' below. Renaming the column on the table means updating every reference here.
        ''' </summary>
        Public Property ReddZFUDicuiColl() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddZFUDicuiCollColumn), Me.dt740_044.ReddZFUDicuiCollColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.ReddZFUDicuiCollColumn), Value, Me.dt740_044.ReddZFUDicuiCollColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of ReddZFUDicuiColl, passing bolNegative through.
        ''' </summary>
        Public ReadOnly Property ReddZFUDicuiColl(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddZFUDicuiCollColumn), Me.dt740_044.ReddZFUDicuiCollColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Situazione"

        ''' <summary>
        ''' Int16 column read through GetFieldShort. It is the only accessor here that is not Int64
        ''' and the only one without a bolNegative overload.
        ''' </summary>
        Public Property Situazione() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_044.SituazioneColumn), Me.dt740_044.SituazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                ' The check is a substring test on the text "0|1|2|3". An Int16 prints only digits
                ' and a minus sign, and the only such substrings of that text are single digits,
                ' so exactly 0, 1, 2 and 3 pass. For example, 2 passes, while 12, -1 and 4 fail
                ' because "12", "-1" and "4" do not occur in it.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    ' On rejection the user sees a modal message box naming the value, and Exit
                    ' Property returns without calling SetField. The cell keeps its previous
                    ' value, and the caller gets no exception or flag, so it must read Situazione
                    ' back to learn whether the write happened.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Situazione della tabella 740_044", Value.ToString))
                    Exit Property
                End If
                ' Reached only for values 0 to 3.
                Me.SetField(Of Int16)(Me(Me.dt740_044.SituazioneColumn), Value, Me.dt740_044.SituazioneColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "AV_CreFondC1"

        ''' <summary>
        ''' The C1 and C2 variants below are separate columns with separate accessors, so writing
        ''' one leaves the other untouched.
        ''' </summary>
        Public Property AV_CreFondC1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_CreFondC1Column), Me.dt740_044.AV_CreFondC1Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.AV_CreFondC1Column), Value, Me.dt740_044.AV_CreFondC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of AV_CreFondC1 forwarding bolNegative.
        ''' </summary>
        Public ReadOnly Property AV_CreFondC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_CreFondC1Column), Me.dt740_044.AV_CreFondC1Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "AV_CreFondC2"

        ''' <summary>
        ''' Second of the pair, bound to AV_CreFondC2Column.
        ''' </summary>
        Public Property AV_CreFondC2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_CreFondC2Column), Me.dt740_044.AV_CreFondC2Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.AV_CreFondC2Column), Value, Me.dt740_044.AV_CreFondC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Adds bolNegative to the read of AV_CreFondC2Column.
        ''' </summary>
        Public ReadOnly Property AV_CreFondC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_CreFondC2Column), Me.dt740_044.AV_CreFondC2Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "AV_CreEsteroC1"

        ''' <summary>
        ''' Same pattern for AV_CreEsteroC1Column; the setter applies no range check.
        ''' </summary>
        Public Property AV_CreEsteroC1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_CreEsteroC1Column), Me.dt740_044.AV_CreEsteroC1Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.AV_CreEsteroC1Column), Value, Me.dt740_044.AV_CreEsteroC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of AV_CreEsteroC1.
        ''' </summary>
        Public ReadOnly Property AV_CreEsteroC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_CreEsteroC1Column), Me.dt740_044.AV_CreEsteroC1Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "AV_CreEsteroC2"

        ''' <summary>
        ''' Bound to AV_CreEsteroC2Column, independent of the C1 column above.
        ''' </summary>
        Public Property AV_CreEsteroC2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_CreEsteroC2Column), Me.dt740_044.AV_CreEsteroC2Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.AV_CreEsteroC2Column), Value, Me.dt740_044.AV_CreEsteroC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative when reading AV_CreEsteroC2Column.
        ''' </summary>
        Public ReadOnly Property AV_CreEsteroC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_CreEsteroC2Column), Me.dt740_044.AV_CreEsteroC2Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "AV_CreAltriC1"

        ''' <summary>
        ''' Read-write accessor for AV_CreAltriC1Column.
        ''' </summary>
        Public Property AV_CreAltriC1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_CreAltriC1Column), Me.dt740_044.AV_CreAltriC1Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.AV_CreAltriC1Column), Value, Me.dt740_044.AV_CreAltriC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of AV_CreAltriC1.
        ''' </summary>
        Public ReadOnly Property AV_CreAltriC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_CreAltriC1Column), Me.dt740_044.AV_CreAltriC1Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "AV_CreAltriC2"

        ''' <summary>
        ''' Read-write accessor for AV_CreAltriC2Column, stored apart from C1.
        ''' </summary>
        Public Property AV_CreAltriC2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_CreAltriC2Column), Me.dt740_044.AV_CreAltriC2Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.AV_CreAltriC2Column), Value, Me.dt740_044.AV_CreAltriC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads AV_CreAltriC2Column with bolNegative passed through.
        ''' </summary>
        Public ReadOnly Property AV_CreAltriC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_CreAltriC2Column), Me.dt740_044.AV_CreAltriC2Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "G35c5Man"

        ''' <summary>
        ''' G35c5Man and G35c5 are two distinct columns. Neither setter reads or copies the other,
        ''' and this class applies no rule choosing between them.
        ''' </summary>
        Public Property G35c5Man() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.G35c5ManColumn), Me.dt740_044.G35c5ManColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.G35c5ManColumn), Value, Me.dt740_044.G35c5ManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of G35c5Man forwarding bolNegative.
        ''' </summary>
        Public ReadOnly Property G35c5Man(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.G35c5ManColumn), Me.dt740_044.G35c5ManColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "G35c5"

        ''' <summary>
        ''' Read-write accessor for G35c5Column; a write here does not change G35c5Man.
        ''' </summary>
        Public Property G35c5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.G35c5Column), Me.dt740_044.G35c5Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.G35c5Column), Value, Me.dt740_044.G35c5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Adds bolNegative to the read of G35c5Column.
        ''' </summary>
        Public ReadOnly Property G35c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.G35c5Column), Me.dt740_044.G35c5Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "AV_RitC1"

        ''' <summary>
        ''' Read-write accessor for AV_RitC1Column, with no checks before SetField.
        ''' </summary>
        Public Property AV_RitC1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_RitC1Column), Me.dt740_044.AV_RitC1Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.AV_RitC1Column), Value, Me.dt740_044.AV_RitC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of AV_RitC1.
        ''' </summary>
        Public ReadOnly Property AV_RitC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_RitC1Column), Me.dt740_044.AV_RitC1Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "AV_RitC2"

        ''' <summary>
        ''' Bound to AV_RitC2Column, separate from AV_RitC1.
        ''' </summary>
        Public Property AV_RitC2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_RitC2Column), Me.dt740_044.AV_RitC2Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.AV_RitC2Column), Value, Me.dt740_044.AV_RitC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative when reading AV_RitC2Column.
        ''' </summary>
        Public ReadOnly Property AV_RitC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_RitC2Column), Me.dt740_044.AV_RitC2Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "AV_EccTrasC1"

        ''' <summary>
        ''' Read-write accessor for AV_EccTrasC1Column.
        ''' </summary>
        Public Property AV_EccTrasC1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_EccTrasC1Column), Me.dt740_044.AV_EccTrasC1Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.AV_EccTrasC1Column), Value, Me.dt740_044.AV_EccTrasC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of AV_EccTrasC1.
        ''' </summary>
        Public ReadOnly Property AV_EccTrasC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_EccTrasC1Column), Me.dt740_044.AV_EccTrasC1Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "AV_EccTrasC2"

        ''' <summary>
        ''' Bound to AV_EccTrasC2Column; writes do not touch the C1 column.
        ''' </summary>
        Public Property AV_EccTrasC2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_EccTrasC2Column), Me.dt740_044.AV_EccTrasC2Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.AV_EccTrasC2Column), Value, Me.dt740_044.AV_EccTrasC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Adds bolNegative to the read of AV_EccTrasC2Column.
        ''' </summary>
        Public ReadOnly Property AV_EccTrasC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_EccTrasC2Column), Me.dt740_044.AV_EccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "AV_AccTrasC1"

        ''' <summary>
        ''' Read-write accessor for AV_AccTrasC1Column. This is a different column from AV_EccTrasC1
        ''' despite the similar name.
        ''' </summary>
        Public Property AV_AccTrasC1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_AccTrasC1Column), Me.dt740_044.AV_AccTrasC1Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.AV_AccTrasC1Column), Value, Me.dt740_044.AV_AccTrasC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of AV_AccTrasC1.
        ''' </summary>
        Public ReadOnly Property AV_AccTrasC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_AccTrasC1Column), Me.dt740_044.AV_AccTrasC1Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "AV_AccTrasC2"

        ''' <summary>
        ''' Read-write accessor for AV_AccTrasC2Column, the last column mapped by this row class.
        ''' </summary>
        Public Property AV_AccTrasC2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_AccTrasC2Column), Me.dt740_044.AV_AccTrasC2Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_044.AV_AccTrasC2Column), Value, Me.dt740_044.AV_AccTrasC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative when reading AV_AccTrasC2Column; as with every overload here, there
        ''' is no setter.
        ''' </summary>
        Public ReadOnly Property AV_AccTrasC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_AccTrasC2Column), Me.dt740_044.AV_AccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region


    End Class

End Class
