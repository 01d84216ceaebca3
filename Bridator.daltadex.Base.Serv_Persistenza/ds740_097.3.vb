' Maps one row of the 740_097 table onto typed properties, so callers read and write cells as
' Long, Decimal, Short or String instead of raw column values. Each getter takes the column object
' from dt740_097, fetches the cell through the row's default indexer and hands both the cell and
' the column's name to a typed helper from the base class. Each setter passes the cell, the new
' value and the same name to SetField(Of T). Most Long and Decimal fields come in pairs: a
' read-write property whose getter always passes False as the extra flag, and a read-only overload
' that forwards the caller's flag. No accessor keeps state of its own or depends on another having
' been called first.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_097
      Inherits DataSetBase

  Partial Public Class _740_097Row
      Inherits DataRowBase

#Region " CredCedIntBancD "

    ''' <summary>
    ''' Plain accessor: the getter fixes the flag to False, so reading CredCedIntBancD gives the
    ''' same result as CredCedIntBancD(False). The setter writes through SetField(Of Long), which
    ''' receives the cell, the value and the column name.
    ''' </summary>
    Public Property CredCedIntBancD As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.CredCedIntBancDColumn), Me.dt740_097.CredCedIntBancDColumn.ColumnName, False)
        End Get
        Set(value As Long)
          SetField(Of Long)(Me(Me.dt740_097.CredCedIntBancDColumn), value, Me.dt740_097.CredCedIntBancDColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Overload on the same column for callers that need to choose the flag. It is read-only, so
    ''' writes always go through the parameterless property above. The flag reaches GetFieldlong
    ''' unchanged, and whatever it does to the result is decided there.
    ''' </summary>
    Public ReadOnly Property CredCedIntBancD(ByVal bolNegative As Boolean) As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.CredCedIntBancDColumn), Me.dt740_097.CredCedIntBancDColumn.ColumnName, bolNegative)
        End Get
    End Property

#End Region

#Region " U12DiCuiArt1D3 "

    ''' <summary>
    ''' Same Long pattern as above. The getter and setter name the same column object twice each, so
    ''' retargeting this property to another column means changing all four references together.
    ''' </summary>
    Public Property U12DiCuiArt1D3 As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.U12DiCuiArt1D3Column), Me.dt740_097.U12DiCuiArt1D3Column.ColumnName, False)
        End Get
        Set(value As Long)
          SetField(Of Long)(Me(Me.dt740_097.U12DiCuiArt1D3Column), value, Me.dt740_097.U12DiCuiArt1D3Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Passing True here is the only way to read this column with the flag set, since the
    ''' parameterless getter hardcodes False.
    ''' </summary>
    Public ReadOnly Property U12DiCuiArt1D3(ByVal bolNegative As Boolean) As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.U12DiCuiArt1D3Column), Me.dt740_097.U12DiCuiArt1D3Column.ColumnName, bolNegative)
        End Get
    End Property

#End Region


#Region " CredCedIntBancD3 "

    ''' <summary>
    ''' CredCedIntBancD3 is bound to its own column, distinct from CredCedIntBancD. The two
    ''' properties share no cell, so setting one leaves the other untouched.
    ''' </summary>
    Public Property CredCedIntBancD3 As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.CredCedIntBancD3Column), Me.dt740_097.CredCedIntBancD3Column.ColumnName, False)
        End Get
        Set(value As Long)
          SetField(Of Long)(Me(Me.dt740_097.CredCedIntBancD3Column), value, Me.dt740_097.CredCedIntBancD3Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property CredCedIntBancD3(ByVal bolNegative As Boolean) As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.CredCedIntBancD3Column), Me.dt740_097.CredCedIntBancD3Column.ColumnName, bolNegative)
        End Get
    End Property

#End Region

#Region " AnnoRifCreD3 "

    ''' <summary>
    ''' String fields take no flag: GetFieldString receives only the cell and the column name, so
    ''' there is no overload for a variant reading.
    ''' </summary>
    Public Property AnnoRifCreD3 As String
        Get
          Return GetFieldString(Me(Me.dt740_097.AnnoRifCreD3Column), Me.dt740_097.AnnoRifCreD3Column.ColumnName)
        End Get
        Set(value As String)
          SetField(Of String)(Me(Me.dt740_097.AnnoRifCreD3Column), value, Me.dt740_097.AnnoRifCreD3Column.ColumnName)
        End Set
    End Property

#End Region

#Region " AnnoErogLib "

    ''' <summary>
    ''' Same String pattern. The Of String type argument on SetField must stay in step with the
    ''' property type, because it selects which SetField instantiation performs the write.
    ''' </summary>
    Public Property AnnoErogLib As String
        Get
          Return GetFieldString(Me(Me.dt740_097.AnnoErogLibColumn), Me.dt740_097.AnnoErogLibColumn.ColumnName)
        End Get
        Set(value As String)
          SetField(Of String)(Me(Me.dt740_097.AnnoErogLibColumn), value, Me.dt740_097.AnnoErogLibColumn.ColumnName)
        End Set
    End Property

#End Region

#Region " PerIniUtCred "

    ''' <summary>
    ''' Read and written as String like the other String fields. Any format the stored text must
    ''' follow is not checked by this accessor.
    ''' </summary>
    Public Property PerIniUtCred As String
        Get
          Return GetFieldString(Me(Me.dt740_097.PerIniUtCredColumn), Me.dt740_097.PerIniUtCredColumn.ColumnName)
        End Get
        Set(value As String)
          SetField(Of String)(Me(Me.dt740_097.PerIniUtCredColumn), value, Me.dt740_097.PerIniUtCredColumn.ColumnName)
        End Set
    End Property

#End Region

#Region " AnnoConcE4 "

    ''' <summary>
    ''' Another String column with the same get and set path, and no flag overload.
    ''' </summary>
    Public Property AnnoConcE4 As String
        Get
          Return GetFieldString(Me(Me.dt740_097.AnnoConcE4Column), Me.dt740_097.AnnoConcE4Column.ColumnName)
        End Get
        Set(value As String)
          SetField(Of String)(Me(Me.dt740_097.AnnoConcE4Column), value, Me.dt740_097.AnnoConcE4Column.ColumnName)
        End Set
    End Property

#End Region

#Region " CreC7I "

    ''' <summary>
    ''' Decimal fields use GetFieldDec with the same False default as the Long ones. For example,
    ''' CreC7I and CreC7I(False) make the identical call and so read identically.
    ''' </summary>
    Public Property CreC7I As Decimal
        Get
          Return GetFieldDec(Me(Me.dt740_097.CreC7IColumn), Me.dt740_097.CreC7IColumn.ColumnName, False)
        End Get
        Set(value As Decimal)
          SetField(Of Decimal)(Me(Me.dt740_097.CreC7IColumn), value, Me.dt740_097.CreC7IColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Decimal counterpart of the flag overload. It forwards the caller's choice to GetFieldDec and
    ''' offers no setter.
    ''' </summary>
    Public ReadOnly Property CreC7I(ByVal bolNegative As Boolean) As Decimal
        Get
          Return GetFieldDec(Me(Me.dt740_097.CreC7IColumn), Me.dt740_097.CreC7IColumn.ColumnName, bolNegative)
        End Get
    End Property

#End Region

#Region " CreC7II "

    ''' <summary>
    ''' Second member of the CreC7I, CreC7II, CreC7III group. Each is bound to a separate column,
    ''' and nothing here keeps them consistent with one another.
    ''' </summary>
    Public Property CreC7II As Decimal
        Get
          Return GetFieldDec(Me(Me.dt740_097.CreC7IIColumn), Me.dt740_097.CreC7IIColumn.ColumnName, False)
        End Get
        Set(value As Decimal)
          SetField(Of Decimal)(Me(Me.dt740_097.CreC7IIColumn), value, Me.dt740_097.CreC7IIColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property CreC7II(ByVal bolNegative As Boolean) As Decimal
        Get
          Return GetFieldDec(Me(Me.dt740_097.CreC7IIColumn), Me.dt740_097.CreC7IIColumn.ColumnName, bolNegative)
        End Get
    End Property

#End Region

#Region " CreC7III "

    ''' <summary>
    ''' Third of the group, with the same get and set path as its siblings.
    ''' </summary>
    Public Property CreC7III As Decimal
        Get
          Return GetFieldDec(Me(Me.dt740_097.CreC7IIIColumn), Me.dt740_097.CreC7IIIColumn.ColumnName, False)
        End Get
        Set(value As Decimal)
          SetField(Of Decimal)(Me(Me.dt740_097.CreC7IIIColumn), value, Me.dt740_097.CreC7IIIColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property CreC7III(ByVal bolNegative As Boolean) As Decimal
        Get
          Return GetFieldDec(Me(Me.dt740_097.CreC7IIIColumn), Me.dt740_097.CreC7IIIColumn.ColumnName, bolNegative)
        End Get
    End Property

#End Region

#Region " CalCreC7I "

    ''' <summary>
    ''' Short fields, like String ones, have no flag overload. GetFieldShort is called with only the
    ''' cell and the column name.
    ''' </summary>
    Public Property CalCreC7I As Short
        Get
          Return GetFieldShort(Me(Me.dt740_097.CalCreC7IColumn), Me.dt740_097.CalCreC7IColumn.ColumnName)
        End Get
        Set(value As Short)
          SetField(Of Short)(Me(Me.dt740_097.CalCreC7IColumn), value, Me.dt740_097.CalCreC7IColumn.ColumnName)
        End Set
    End Property

#End Region

#Region " CalCreC7II "

    ''' <summary>
    ''' Same Short pattern, paired by name with CreC7II but stored in its own column.
    ''' </summary>
    Public Property CalCreC7II As Short
        Get
          Return GetFieldShort(Me(Me.dt740_097.CalCreC7IIColumn), Me.dt740_097.CalCreC7IIColumn.ColumnName)
        End Get
        Set(value As Short)
          SetField(Of Short)(Me(Me.dt740_097.CalCreC7IIColumn), value, Me.dt740_097.CalCreC7IIColumn.ColumnName)
        End Set
    End Property

#End Region

#Region " CalCreC7III "

    ''' <summary>
    ''' Same Short pattern. Writing it does not change CreC7III or any other column.
    ''' </summary>
    Public Property CalCreC7III As Short
        Get
          Return GetFieldShort(Me(Me.dt740_097.CalCreC7IIIColumn), Me.dt740_097.CalCreC7IIIColumn.ColumnName)
        End Get
        Set(value As Short)
          SetField(Of Short)(Me(Me.dt740_097.CalCreC7IIIColumn), value, Me.dt740_097.CalCreC7IIIColumn.ColumnName)
        End Set
    End Property

#End Region


#Region " TrasfF24_8 "

    ''' <summary>
    ''' Long field with the usual pair: a read-write property defaulting the flag to False, plus the
    ''' read-only overload below.
    ''' </summary>
    Public Property TrasfF24_8 As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.TrasfF24_8Column), Me.dt740_097.TrasfF24_8Column.ColumnName, False)
        End Get
        Set(value As Long)
          SetField(Of Long)(Me(Me.dt740_097.TrasfF24_8Column), value, Me.dt740_097.TrasfF24_8Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Forwards the caller's flag to GetFieldlong for the TrasfF24_8 column.
    ''' </summary>
    Public ReadOnly Property TrasfF24_8(ByVal bolNegative As Boolean) As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.TrasfF24_8Column), Me.dt740_097.TrasfF24_8Column.ColumnName, bolNegative)
        End Get
    End Property

#End Region


#Region " AnnoInvA9 "

    ''' <summary>
    ''' String field read and written through the shared String helpers.
    ''' </summary>
    Public Property AnnoInvA9 As String
        Get
          Return GetFieldString(Me(Me.dt740_097.AnnoInvA9Column), Me.dt740_097.AnnoInvA9Column.ColumnName)
        End Get
        Set(value As String)
          SetField(Of String)(Me(Me.dt740_097.AnnoInvA9Column), value, Me.dt740_097.AnnoInvA9Column.ColumnName)
        End Set
    End Property

#End Region

#Region " AnnoCosE3 "

    ''' <summary>
    ''' Same String pattern, independent of AnnoInvA9.
    ''' </summary>
    Public Property AnnoCosE3 As String
        Get
          Return GetFieldString(Me(Me.dt740_097.AnnoCosE3Column), Me.dt740_097.AnnoCosE3Column.ColumnName)
        End Get
        Set(value As String)
          SetField(Of String)(Me(Me.dt740_097.AnnoCosE3Column), value, Me.dt740_097.AnnoCosE3Column.ColumnName)
        End Set
    End Property

#End Region

#Region " TotCreCorrF2 "

    ''' <summary>
    ''' Long field with a flag overload. The getter passes False, so TotCreCorrF2 equals
    ''' TotCreCorrF2(False).
    ''' </summary>
    Public Property TotCreCorrF2 As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.TotCreCorrF2Column), Me.dt740_097.TotCreCorrF2Column.ColumnName, False)
        End Get
        Set(value As Long)
          SetField(Of Long)(Me(Me.dt740_097.TotCreCorrF2Column), value, Me.dt740_097.TotCreCorrF2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property TotCreCorrF2(ByVal bolNegative As Boolean) As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.TotCreCorrF2Column), Me.dt740_097.TotCreCorrF2Column.ColumnName, bolNegative)
        End Get
    End Property

#End Region

#Region " TotCreCorrDiCuiF2 "

    ''' <summary>
    ''' TotCreCorrDiCuiF2 is bound to its own column. Nothing here ties its value to TotCreCorrF2,
    ''' so any relation between them must be kept by the callers that set them.
    ''' </summary>
    Public Property TotCreCorrDiCuiF2 As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.TotCreCorrDiCuiF2Column), Me.dt740_097.TotCreCorrDiCuiF2Column.ColumnName, False)
        End Get
        Set(value As Long)
          SetField(Of Long)(Me(Me.dt740_097.TotCreCorrDiCuiF2Column), value, Me.dt740_097.TotCreCorrDiCuiF2Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Read-only flag overload for TotCreCorrDiCuiF2.
    ''' </summary>
    Public ReadOnly Property TotCreCorrDiCuiF2(ByVal bolNegative As Boolean) As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.TotCreCorrDiCuiF2Column), Me.dt740_097.TotCreCorrDiCuiF2Column.ColumnName, bolNegative)
        End Get
    End Property

#End Region
      
#Region " CalCreF2I "

    ''' <summary>
    ''' Short fields in the F2 group mirror the C7 ones. CalCreF2I, CalCreF2II and CalCreF2III each
    ''' have a single read-write property and no flag.
    ''' </summary>
    Public Property CalCreF2I As Short
        Get
          Return GetFieldShort(Me(Me.dt740_097.CalCreF2IColumn), Me.dt740_097.CalCreF2IColumn.ColumnName)
        End Get
        Set(value As Short)
          SetField(Of Short)(Me(Me.dt740_097.CalCreF2IColumn), value, Me.dt740_097.CalCreF2IColumn.ColumnName)
        End Set
    End Property

#End Region

#Region " CalCreF2II "

    ''' <summary>
    ''' Same Short get and set path as CalCreF2I.
    ''' </summary>
    Public Property CalCreF2II As Short
        Get
          Return GetFieldShort(Me(Me.dt740_097.CalCreF2IIColumn), Me.dt740_097.CalCreF2IIColumn.ColumnName)
        End Get
        Set(value As Short)
          SetField(Of Short)(Me(Me.dt740_097.CalCreF2IIColumn), value, Me.dt740_097.CalCreF2IIColumn.ColumnName)
        End Set
    End Property

#End Region

#Region " CalCreF2III "

    ''' <summary>
    ''' Last of the three F2 Short fields.
    ''' </summary>
    Public Property CalCreF2III As Short
        Get
          Return GetFieldShort(Me(Me.dt740_097.CalCreF2IIIColumn), Me.dt740_097.CalCreF2IIIColumn.ColumnName)
        End Get
        Set(value As Short)
          SetField(Of Short)(Me(Me.dt740_097.CalCreF2IIIColumn), value, Me.dt740_097.CalCreF2IIIColumn.ColumnName)
        End Set
    End Property

#End Region

#Region " CreF2I "

    ''' <summary>
    ''' Decimal F2 group. Like CreC7I, the plain getter passes False and the overload below lets the
    ''' caller choose.
    ''' </summary>
    Public Property CreF2I As Decimal
        Get
          Return GetFieldDec(Me(Me.dt740_097.CreF2IColumn), Me.dt740_097.CreF2IColumn.ColumnName, False)
        End Get
        Set(value As Decimal)
          SetField(Of Decimal)(Me(Me.dt740_097.CreF2IColumn), value, Me.dt740_097.CreF2IColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Flag overload for CreF2I, read-only.
    ''' </summary>
    Public ReadOnly Property CreF2I(ByVal bolNegative As Boolean) As Decimal
        Get
          Return GetFieldDec(Me(Me.dt740_097.CreF2IColumn), Me.dt740_097.CreF2IColumn.ColumnName, bolNegative)
        End Get
    End Property

#End Region

#Region " CreF2II "

    ''' <summary>
    ''' Second Decimal F2 field, stored in its own column.
    ''' </summary>
    Public Property CreF2II As Decimal
        Get
          Return GetFieldDec(Me(Me.dt740_097.CreF2IIColumn), Me.dt740_097.CreF2IIColumn.ColumnName, False)
        End Get
        Set(value As Decimal)
          SetField(Of Decimal)(Me(Me.dt740_097.CreF2IIColumn), value, Me.dt740_097.CreF2IIColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property CreF2II(ByVal bolNegative As Boolean) As Decimal
        Get
          Return GetFieldDec(Me(Me.dt740_097.CreF2IIColumn), Me.dt740_097.CreF2IIColumn.ColumnName, bolNegative)
        End Get
    End Property

#End Region

#Region " CreF2III "

    ''' <summary>
    ''' Third Decimal F2 field, with the same pair of accessors.
    ''' </summary>
    Public Property CreF2III As Decimal
        Get
          Return GetFieldDec(Me(Me.dt740_097.CreF2IIIColumn), Me.dt740_097.CreF2IIIColumn.ColumnName, False)
        End Get
        Set(value As Decimal)
          SetField(Of Decimal)(Me(Me.dt740_097.CreF2IIIColumn), value, Me.dt740_097.CreF2IIIColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property CreF2III(ByVal bolNegative As Boolean) As Decimal
        Get
          Return GetFieldDec(Me(Me.dt740_097.CreF2IIIColumn), Me.dt740_097.CreF2IIIColumn.ColumnName, bolNegative)
        End Get
    End Property

#End Region

#Region " TotCrePrecF2 "

    ''' <summary>
    ''' Long field with the standard pair. Writes go only through this property's setter.
    ''' </summary>
    Public Property TotCrePrecF2 As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.TotCrePrecF2Column), Me.dt740_097.TotCrePrecF2Column.ColumnName, False)
        End Get
        Set(value As Long)
          SetField(Of Long)(Me(Me.dt740_097.TotCrePrecF2Column), value, Me.dt740_097.TotCrePrecF2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property TotCrePrecF2(ByVal bolNegative As Boolean) As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.TotCrePrecF2Column), Me.dt740_097.TotCrePrecF2Column.ColumnName, bolNegative)
        End Get
    End Property

#End Region


#Region " CredAnnCorrF21 "

    ''' <summary>
    ''' Long field with the standard pair of accessors.
    ''' </summary>
    Public Property CredAnnCorrF21 As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.CredAnnCorrF21Column), Me.dt740_097.CredAnnCorrF21Column.ColumnName, False)
        End Get
        Set(value As Long)
          SetField(Of Long)(Me(Me.dt740_097.CredAnnCorrF21Column), value, Me.dt740_097.CredAnnCorrF21Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Read-only overload forwarding the flag for CredAnnCorrF21.
    ''' </summary>
    Public ReadOnly Property CredAnnCorrF21(ByVal bolNegative As Boolean) As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.CredAnnCorrF21Column), Me.dt740_097.CredAnnCorrF21Column.ColumnName, bolNegative)
        End Get
    End Property

#End Region


#Region " CredAnnCorrF22 "

    ''' <summary>
    ''' Unlike most Long fields, CredAnnCorrF22 has only the parameterless form, so every read
    ''' passes False. A caller that needs the flag for this column has no overload to call.
    ''' </summary>
    Public Property CredAnnCorrF22 As Long
        Get
          Return GetFieldlong(Me(Me.dt740_097.CredAnnCorrF22Column), Me.dt740_097.CredAnnCorrF22Column.ColumnName, False)
        End Get
        Set(value As Long)
          SetField(Of Long)(Me(Me.dt740_097.CredAnnCorrF22Column), value, Me.dt740_097.CredAnnCorrF22Column.ColumnName)
        End Set
    End Property

#End Region

  End Class

End Class
