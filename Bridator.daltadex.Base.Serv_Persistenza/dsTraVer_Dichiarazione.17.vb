' Gives the dataset a strongly typed row class, _F24_005Row, whose properties each read and write
' one column of dtF24_005 instead of using untyped Item lookups. Every getter reads the raw cell
' through the DataRow indexer Me.Item with the column object. It then passes that cell and the
' column name to a DataRowBase helper chosen by the property type: GetFieldInt, GetFieldString,
' GetFieldShort, GetFieldlong or GetFieldDec. Every setter calls SetField with the same cell, the
' new value and the column name. Long and Decimal columns also get a read-only overload that
' forwards a caller-supplied bolNegative flag, while their plain getter fixes that flag at False.
Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Strutture derivate "

    Partial Public Class _F24_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Campo KeyAuto
        ''' </summary>
        Public Property KeyAuto() As Integer
            Get
                ' GetFieldInt alone decides how the cell becomes an Integer, including what a
                ' DBNull cell yields; the property only picks the column.
                Return Me.GetFieldInt(Me.Item(dtF24_005.KeyAutoColumn), dtF24_005.KeyAutoColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' The cell is located by its DataColumn object rather than by a name string, so
                ' this lookup keeps working if ColumnName changes. The name travels to SetField
                ' only as a separate argument.
                Me.SetField(Me.Item(dtF24_005.KeyAutoColumn), Value, dtF24_005.KeyAutoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo DataRif
        ''' </summary>
        Public Property DataRif() As String
            Get
                ' String columns go through GetFieldString, which takes no sign flag; only the
                ' Long and Decimal accessors in this class accept one.
                Return Me.GetFieldString(Me.Item(dtF24_005.DataRifColumn), dtF24_005.DataRifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setter and getter both address DataRifColumn, so they stay paired on one cell.
                ' Any formatting of the text is left to SetField.
                Me.SetField(Me.Item(dtF24_005.DataRifColumn), Value, dtF24_005.DataRifColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo NumVer
        ''' </summary>
        Public Property NumVer() As String
            Get
                ' No parsing happens here. Leading zeros or padding in the stored text reach
                ' callers as GetFieldString returns them.
                Return Me.GetFieldString(Me.Item(dtF24_005.NumVerColumn), dtF24_005.NumVerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.NumVerColumn), Value, dtF24_005.NumVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo CodTrib
        ''' </summary>
        Public Property CodTrib() As String
            Get
                ' The getter and the setter must name the same column object. If a copied property
                ' changes only one of them, reads and writes would silently hit different cells.
                Return Me.GetFieldString(Me.Item(dtF24_005.CodTribColumn), dtF24_005.CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.CodTribColumn), Value, dtF24_005.CodTribColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo NumOrdine
        ''' </summary>
        Public Property NumOrdine() As String
            Get
                ' Me.Item reads the current version of the cell. On a row whose RowState is
                ' Deleted, the DataRow indexer throws before GetFieldString runs, so properties of
                ' deleted rows must not be read.
                Return Me.GetFieldString(Me.Item(dtF24_005.NumOrdineColumn), dtF24_005.NumOrdineColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter also reads Me.Item first to build SetField's first argument, so it
                ' hits the same Deleted-row restriction as the getter.
                Me.SetField(Me.Item(dtF24_005.NumOrdineColumn), Value, dtF24_005.NumOrdineColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo CodReg
        ''' </summary>
        Public Property CodReg() As String
            Get
                ' CodReg follows the plain String pattern; nothing here checks its length or
                ' content before it is returned.
                Return Me.GetFieldString(Me.Item(dtF24_005.CodRegColumn), dtF24_005.CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.CodRegColumn), Value, dtF24_005.CodRegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo CodInps
        ''' </summary>
        Public Property CodInps() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.CodInpsColumn), dtF24_005.CodInpsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.CodInpsColumn), Value, dtF24_005.CodInpsColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo CodSede
        ''' </summary>
        Public Property CodSede() As String
            Get
                ' CodSede is read independently of CodInps. No property in this class keeps
                ' related code fields consistent with one another.
                Return Me.GetFieldString(Me.Item(dtF24_005.CodSedeColumn), dtF24_005.CodSedeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.CodSedeColumn), Value, dtF24_005.CodSedeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo CodPrg
        ''' </summary>
        Public Property CodPrg() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.CodPrgColumn), dtF24_005.CodPrgColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.CodPrgColumn), Value, dtF24_005.CodPrgColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo TipoVer
        ''' </summary>
        Public Property TipoVer() As Short
            Get
                ' TipoVer is converted by GetFieldShort to a 16-bit Short, range -32768 to 32767;
                ' like the String helper, it takes no sign flag.
                Return Me.GetFieldShort(Me.Item(dtF24_005.TipoVerColumn), dtF24_005.TipoVerColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' A caller holding an Integer must narrow it to Short before assigning. VB's
                ' narrowing conversion throws OverflowException outside the Short range, for
                ' example for 40000.
                Me.SetField(Me.Item(dtF24_005.TipoVerColumn), Value, dtF24_005.TipoVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo PerIns
        ''' </summary>
        Public Property PerIns() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.PerInsColumn), dtF24_005.PerInsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.PerInsColumn), Value, dtF24_005.PerInsColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo Filler014
        ''' </summary>
        Public Property Filler014() As Long
            Get
                ' The parameterless getter always passes False as GetFieldlong's third argument,
                ' so Filler014 reads the same as Filler014(False).
                Return Me.GetFieldlong(Me.Item(dtF24_005.Filler014Column), dtF24_005.Filler014Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dtF24_005.Filler014Column), Value, dtF24_005.Filler014Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo Filler014
        ''' </summary>
        Public ReadOnly Property Filler014(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload forwards bolNegative unchanged and has no setter, so writes still
                ' go through the parameterless Filler014. VB tells the two apart only by the
                ' argument list.
                Return Me.GetFieldlong(Me.Item(dtF24_005.Filler014Column), dtF24_005.Filler014Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Campo Filler015
        ''' </summary>
        Public Property Filler015() As Long
            Get
                ' Filler015 repeats the Filler014 pattern on its own column. Its plain getter
                ' likewise hard-codes False for the flag.
                Return Me.GetFieldlong(Me.Item(dtF24_005.Filler015Column), dtF24_005.Filler015Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dtF24_005.Filler015Column), Value, dtF24_005.Filler015Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo Filler015
        ''' </summary>
        Public ReadOnly Property Filler015(ByVal bolNegative As Boolean) As Long
            Get
                ' Because only the flag differs from the plain getter, comparing Filler015 with
                ' Filler015(True) on one row isolates what GetFieldlong does with bolNegative.
                Return Me.GetFieldlong(Me.Item(dtF24_005.Filler015Column), dtF24_005.Filler015Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Campo Rata
        ''' </summary>
        Public Property Rata() As Short
            Get
                ' Rata is read on its own; nothing here checks it against TotRate.
                Return Me.GetFieldShort(Me.Item(dtF24_005.RataColumn), dtF24_005.RataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dtF24_005.RataColumn), Value, dtF24_005.RataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo TotRate
        ''' </summary>
        Public Property TotRate() As Short
            Get
                ' TotRate is not compared with Rata either. Rata 3 with TotRate 2 passes through
                ' these properties unless SetField itself rejects it.
                Return Me.GetFieldShort(Me.Item(dtF24_005.TotRateColumn), dtF24_005.TotRateColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dtF24_005.TotRateColumn), Value, dtF24_005.TotRateColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo DebNoComp
        ''' </summary>
        Public Property DebNoComp() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.DebNoCompColumn), dtF24_005.DebNoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.DebNoCompColumn), Value, dtF24_005.DebNoCompColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo DataRifRat
        ''' </summary>
        Public Property DataRifRat() As String
            Get
                ' DataRifRat has its own column, separate from DataRif; writing one never changes
                ' the other through this class.
                Return Me.GetFieldString(Me.Item(dtF24_005.DataRifRatColumn), dtF24_005.DataRifRatColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.DataRifRatColumn), Value, dtF24_005.DataRifRatColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo NumVerRat
        ''' </summary>
        Public Property NumVerRat() As String
            Get
                ' NumVerRat is likewise independent of NumVer. Callers that need the two to agree
                ' must set both.
                Return Me.GetFieldString(Me.Item(dtF24_005.NumVerRatColumn), dtF24_005.NumVerRatColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.NumVerRatColumn), Value, dtF24_005.NumVerRatColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo IniPer
        ''' </summary>
        Public Property IniPer() As String
            Get
                ' IniPer and FinPer are plain strings. No ordering between start and end is
                ' enforced by these properties.
                Return Me.GetFieldString(Me.Item(dtF24_005.IniPerColumn), dtF24_005.IniPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.IniPerColumn), Value, dtF24_005.IniPerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo FinPer
        ''' </summary>
        Public Property FinPer() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.FinPerColumn), dtF24_005.FinPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.FinPerColumn), Value, dtF24_005.FinPerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo Annota
        ''' </summary>
        Public Property Annota() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.AnnotaColumn), dtF24_005.AnnotaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.AnnotaColumn), Value, dtF24_005.AnnotaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo TipoTrib
        ''' </summary>
        Public Property TipoTrib() As String
            Get
                ' TipoTrib is text even though TipoVer, read above, is a Short. Each accessor's
                ' type follows its column's helper, not any shared convention.
                Return Me.GetFieldString(Me.Item(dtF24_005.TipoTribColumn), dtF24_005.TipoTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.TipoTribColumn), Value, dtF24_005.TipoTribColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo Filler2
        ''' </summary>
        Public Property Filler2() As Short
            Get
                ' Filler2 is a Short read through GetFieldShort, unlike Filler014 and Filler015,
                ' which are Long. So the sign-flag overload does not exist for it.
                Return Me.GetFieldShort(Me.Item(dtF24_005.Filler2Column), dtF24_005.Filler2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dtF24_005.Filler2Column), Value, dtF24_005.Filler2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo CodEnte
        ''' </summary>
        Public Property CodEnte() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.CodEnteColumn), dtF24_005.CodEnteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.CodEnteColumn), Value, dtF24_005.CodEnteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo Filler
        ''' </summary>
        Public Property Filler() As Short
            Get
                ' Filler also has only the plain Short accessor. No bolNegative variant is
                ' offered.
                Return Me.GetFieldShort(Me.Item(dtF24_005.FillerColumn), dtF24_005.FillerColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dtF24_005.FillerColumn), Value, dtF24_005.FillerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo SedeIna
        ''' </summary>
        Public Property SedeIna() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.SedeInaColumn), dtF24_005.SedeInaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.SedeInaColumn), Value, dtF24_005.SedeInaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo Pos1Ina
        ''' </summary>
        Public Property Pos1Ina() As String
            Get
                ' Pos1Ina and Pos2Ina map to separate columns. Setting one leaves the other cell
                ' untouched.
                Return Me.GetFieldString(Me.Item(dtF24_005.Pos1InaColumn), dtF24_005.Pos1InaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.Pos1InaColumn), Value, dtF24_005.Pos1InaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo Pos2Ina
        ''' </summary>
        Public Property Pos2Ina() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.Pos2InaColumn), dtF24_005.Pos2InaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.Pos2InaColumn), Value, dtF24_005.Pos2InaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo NumIna
        ''' </summary>
        Public Property NumIna() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.NumInaColumn), dtF24_005.NumInaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.NumInaColumn), Value, dtF24_005.NumInaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo CodEnp
        ''' </summary>
        Public Property CodEnp() As String
            Get
                ' CodEnp is a plain String accessor on CodEnpColumn, alongside SedeEnp and
                ' CodPosEnp.
                Return Me.GetFieldString(Me.Item(dtF24_005.CodEnpColumn), dtF24_005.CodEnpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.CodEnpColumn), Value, dtF24_005.CodEnpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo SedeEnp
        ''' </summary>
        Public Property SedeEnp() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.SedeEnpColumn), dtF24_005.SedeEnpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.SedeEnpColumn), Value, dtF24_005.SedeEnpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo CodPosEnp
        ''' </summary>
        Public Property CodPosEnp() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.CodPosEnpColumn), dtF24_005.CodPosEnpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_005.CodPosEnpColumn), Value, dtF24_005.CodPosEnpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo E_ImpDov
        ''' </summary>
        Public Property E_ImpDov() As Decimal
            Get
                ' Amounts use Decimal, which holds base-10 values exactly: 0.1 plus 0.2 gives
                ' exactly 0.3, unlike Double. The plain getter passes False as the flag.
                Return Me.GetFieldDec(Me.Item(dtF24_005.E_ImpDovColumn), dtF24_005.E_ImpDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal setter carries no flag. Whatever bolNegative changes on read has no
                ' counterpart when writing through SetField.
                Me.SetField(Me.Item(dtF24_005.E_ImpDovColumn), Value, dtF24_005.E_ImpDovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo E_ImpDov
        ''' </summary>
        Public ReadOnly Property E_ImpDov(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The read-only overload hands the caller's bolNegative straight to GetFieldDec
                ' for the same E_ImpDov cell.
                Return Me.GetFieldDec(Me.Item(dtF24_005.E_ImpDovColumn), dtF24_005.E_ImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Campo E_ImpVer
        ''' </summary>
        Public Property E_ImpVer() As Decimal
            Get
                ' E_ImpVer mirrors E_ImpDov on its own column. The two amounts are stored
                ' separately, and nothing here relates one to the other.
                Return Me.GetFieldDec(Me.Item(dtF24_005.E_ImpVerColumn), dtF24_005.E_ImpVerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dtF24_005.E_ImpVerColumn), Value, dtF24_005.E_ImpVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Campo E_ImpVer
        ''' </summary>
        Public ReadOnly Property E_ImpVer(ByVal bolNegative As Boolean) As Decimal
            Get
                ' As with the other flag overloads, E_ImpVer(False) and the plain E_ImpVer getter
                ' make identical GetFieldDec calls.
                Return Me.GetFieldDec(Me.Item(dtF24_005.E_ImpVerColumn), dtF24_005.E_ImpVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Campo IniPerImp
        ''' </summary>
        Public Property IniPerImp() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_005.IniPerImpColumn), dtF24_005.IniPerImpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' IniPerImp ends the accessor list. A new column added to dtF24_005 needs its own
                ' getter and setter pair here to be reachable through the typed row.
                Me.SetField(Me.Item(dtF24_005.IniPerImpColumn), Value, dtF24_005.IniPerImpColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
