' Exposes each column of a 740_004 table row as a typed property, so callers read and write cells
' without touching the DataRow indexer or casting themselves. Every getter fetches the raw cell
' with Me(column) and hands it, together with the column's name, to a base-class helper
' (GetFieldString, GetFieldlong or GetFieldShort) that turns it into the declared type. Every
' setter goes through the base SetField helper with the current cell, the new value and the column
' name. Each Long column here gets a read/write property that passes False as the sign flag, and
' most also get a read-only overload that lets the caller choose that flag.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_004
    Inherits DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_004Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload for the VarDimVal50 column; the caller picks the sign flag. Calling
        ''' it on a deleted or detached row fails, because the DataRow indexer that reads the cell
        ''' refuses to return values for such rows.
        ''' </summary>
        Public ReadOnly Property VarDimVal50(bolNegative As Boolean) As Long
            Get
                ' The helper gets the cell object, the column name and the caller's flag. What the
                ' flag changes in the returned Long is decided inside GetFieldlong, so check that
                ' helper before relying on the sign of the result.
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal50Column), Me.dt740_004.VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String code column; values move through the base helpers in both directions, never by
        ''' direct indexer assignment.
        ''' </summary>
        Public Property VarDimCod53() As String
            Get
                ' GetFieldString turns the raw cell object into a String. How a DBNull cell is
                ' represented in the result is up to that helper.
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod53Column), Me.dt740_004.VarDimCod53Column.ColumnName)
            End Get
            Set(value As String)
                ' The setter passes the cell's current value as well as the new one, so SetField
                ' can compare or validate against what is stored. Assigning Me(column) = value
                ' directly would skip whatever checks or change tracking the helper performs.
                Me.SetField(Me(Me.dt740_004.VarDimCod53Column), value, Me.dt740_004.VarDimCod53Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Parameterless form of the VarDimVal53 pair. It is read/write, while the overload taking
        ''' bolNegative is read-only, so writes always go through this signature.
        ''' </summary>
        Public Property VarDimVal53() As Long
            Get
                ' Hard-codes False for the sign flag. With the same cell, VarDimVal53 and
                ' VarDimVal53(False) return the same value, because both make identical calls.
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal53Column), Me.dt740_004.VarDimVal53Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The Long is written unchanged; the sign flag plays no part on the write path.
                Me.SetField(Me(Me.dt740_004.VarDimVal53Column), value, Me.dt740_004.VarDimVal53Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of VarDimVal53 for callers that need to control the sign handling of
        ''' the stored value.
        ''' </summary>
        Public ReadOnly Property VarDimVal53(bolNegative As Boolean) As Long
            Get
                ' Same column and helper as the parameterless getter; only the third argument
                ' differs.
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal53Column), Me.dt740_004.VarDimVal53Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The VarDimCod54 and VarDimVal54 pair repeats the code/value layout used for 53: a String
        ''' code, a Long value, and a flagged read-only overload.
        ''' </summary>
        Public Property VarDimCod54() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod54Column), Me.dt740_004.VarDimCod54Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod54Column), value, Me.dt740_004.VarDimCod54Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads pass False here as well. Add another column in the same three-property shape so
        ''' callers can use it the same way.
        ''' </summary>
        Public Property VarDimVal54() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal54Column), Me.dt740_004.VarDimVal54Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal54Column), value, Me.dt740_004.VarDimVal54Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload of VarDimVal54.
        ''' </summary>
        Public ReadOnly Property VarDimVal54(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal54Column), Me.dt740_004.VarDimVal54Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column of the 55 group.
        ''' </summary>
        Public Property VarDimCod55() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod55Column), Me.dt740_004.VarDimCod55Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod55Column), value, Me.dt740_004.VarDimCod55Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column of the 55 group, with the same False default on read.
        ''' </summary>
        Public Property VarDimVal55() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal55Column), Me.dt740_004.VarDimVal55Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal55Column), value, Me.dt740_004.VarDimVal55Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of VarDimVal55.
        ''' </summary>
        Public ReadOnly Property VarDimVal55(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal55Column), Me.dt740_004.VarDimVal55Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column of the 56 group.
        ''' </summary>
        Public Property VarDimCod56() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod56Column), Me.dt740_004.VarDimCod56Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod56Column), value, Me.dt740_004.VarDimCod56Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column of the 56 group.
        ''' </summary>
        Public Property VarDimVal56() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal56Column), Me.dt740_004.VarDimVal56Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal56Column), value, Me.dt740_004.VarDimVal56Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of VarDimVal56.
        ''' </summary>
        Public ReadOnly Property VarDimVal56(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal56Column), Me.dt740_004.VarDimVal56Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column of the 57 group.
        ''' </summary>
        Public Property VarDimCod57() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod57Column), Me.dt740_004.VarDimCod57Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod57Column), value, Me.dt740_004.VarDimCod57Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column of the 57 group.
        ''' </summary>
        Public Property VarDimVal57() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal57Column), Me.dt740_004.VarDimVal57Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal57Column), value, Me.dt740_004.VarDimVal57Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of VarDimVal57.
        ''' </summary>
        Public ReadOnly Property VarDimVal57(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal57Column), Me.dt740_004.VarDimVal57Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The numbering jumps from 57 to 99 in this row class; properties are matched to columns
        ''' by the dt740_004 column members named in each accessor, not by number.
        ''' </summary>
        Public Property VarDimCod99() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod99Column), Me.dt740_004.VarDimCod99Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod99Column), value, Me.dt740_004.VarDimCod99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column of the 99 group.
        ''' </summary>
        Public Property VarDimVal99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal99Column), Me.dt740_004.VarDimVal99Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal99Column), value, Me.dt740_004.VarDimVal99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of VarDimVal99.
        ''' </summary>
        Public ReadOnly Property VarDimVal99(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal99Column), Me.dt740_004.VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Long column outside the numbered groups, exposed with the same read/write form plus
        ''' flagged overload.
        ''' </summary>
        Public Property AltriCompPosDivSucc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.AltriCompPosDivSuccColumn), Me.dt740_004.AltriCompPosDivSuccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.AltriCompPosDivSuccColumn), value, Me.dt740_004.AltriCompPosDivSuccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of AltriCompPosDivSucc.
        ''' </summary>
        Public ReadOnly Property AltriCompPosDivSucc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.AltriCompPosDivSuccColumn), Me.dt740_004.AltriCompPosDivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column read through GetFieldShort, which takes no sign flag, so this property has
        ''' no flagged overload.
        ''' </summary>
        Public Property VarAumFlag01() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_004.VarAumFlag01Column), Me.dt740_004.VarAumFlag01Column.ColumnName)
            End Get
            Set(value As Short)
                ' Writes the Short through SetField like every other setter here.
                Me.SetField(Me(Me.dt740_004.VarAumFlag01Column), value, Me.dt740_004.VarAumFlag01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Starts the VarAum groups, built like the VarDim ones.
        ''' </summary>
        Public Property VarAumCod01() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod01Column), Me.dt740_004.VarAumCod01Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_004.VarAumCod01Column), value, Me.dt740_004.VarAumCod01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column of the VarAum 01 group.
        ''' </summary>
        Public Property VarAumVal01() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal01Column), Me.dt740_004.VarAumVal01Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.VarAumVal01Column), value, Me.dt740_004.VarAumVal01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of VarAumVal01.
        ''' </summary>
        Public ReadOnly Property VarAumVal01(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal01Column), Me.dt740_004.VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column of the VarAum 02 group.
        ''' </summary>
        Public Property VarAumCod02() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod02Column), Me.dt740_004.VarAumCod02Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_004.VarAumCod02Column), value, Me.dt740_004.VarAumCod02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column of the VarAum 02 group.
        ''' </summary>
        Public Property VarAumVal02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal02Column), Me.dt740_004.VarAumVal02Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.VarAumVal02Column), value, Me.dt740_004.VarAumVal02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of VarAumVal02.
        ''' </summary>
        Public ReadOnly Property VarAumVal02(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal02Column), Me.dt740_004.VarAumVal02Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarAumCod03 has no VarAumVal03 property in this class; the next Long property is
        ''' AlloggiSociali.
        ''' </summary>
        Public Property VarAumCod03() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod03Column), Me.dt740_004.VarAumCod03Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_004.VarAumCod03Column), value, Me.dt740_004.VarAumCod03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A Long column between the 03 and 04 codes, with the usual read/write form and flagged
        ''' overload.
        ''' </summary>
        Public Property AlloggiSociali() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.AlloggiSocialiColumn), Me.dt740_004.AlloggiSocialiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.AlloggiSocialiColumn), value, Me.dt740_004.AlloggiSocialiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of AlloggiSociali.
        ''' </summary>
        Public ReadOnly Property AlloggiSociali(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.AlloggiSocialiColumn), Me.dt740_004.AlloggiSocialiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column of the VarAum 04 group.
        ''' </summary>
        Public Property VarAumCod04() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod04Column), Me.dt740_004.VarAumCod04Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_004.VarAumCod04Column), value, Me.dt740_004.VarAumCod04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column of the VarAum 04 group.
        ''' </summary>
        Public Property VarAumVal04() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal04Column), Me.dt740_004.VarAumVal04Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.VarAumVal04Column), value, Me.dt740_004.VarAumVal04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of VarAumVal04.
        ''' </summary>
        Public ReadOnly Property VarAumVal04(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal04Column), Me.dt740_004.VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column of the VarAum 06 group; no 05 properties appear in this class.
        ''' </summary>
        Public Property VarAumCod06() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod06Column), Me.dt740_004.VarAumCod06Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_004.VarAumCod06Column), value, Me.dt740_004.VarAumCod06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column of the VarAum 06 group.
        ''' </summary>
        Public Property VarAumVal06() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal06Column), Me.dt740_004.VarAumVal06Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.VarAumVal06Column), value, Me.dt740_004.VarAumVal06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of VarAumVal06.
        ''' </summary>
        Public ReadOnly Property VarAumVal06(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal06Column), Me.dt740_004.VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarAumCod08 is followed by UtiliSoggEstero rather than a VarAumVal08 property.
        ''' </summary>
        Public Property VarAumCod08() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod08Column), Me.dt740_004.VarAumCod08Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_004.VarAumCod08Column), value, Me.dt740_004.VarAumCod08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A Long column with the standard pair of accessors.
        ''' </summary>
        Public Property UtiliSoggEstero() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.UtiliSoggEsteroColumn), Me.dt740_004.UtiliSoggEsteroColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.UtiliSoggEsteroColumn), value, Me.dt740_004.UtiliSoggEsteroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of UtiliSoggEstero.
        ''' </summary>
        Public ReadOnly Property UtiliSoggEstero(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.UtiliSoggEsteroColumn), Me.dt740_004.UtiliSoggEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarAumCod09 is followed by RedditoDaTrust rather than a VarAumVal09 property.
        ''' </summary>
        Public Property VarAumCod09() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod09Column), Me.dt740_004.VarAumCod09Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_004.VarAumCod09Column), value, Me.dt740_004.VarAumCod09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Declared Overloads, so it can share its name with other RedditoDaTrust signatures. Only
        ''' this parameterless read/write form is defined in this class, and its getter passes
        ''' False.
        ''' </summary>
        Public Overloads Property RedditoDaTrust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.RedditoDaTrustColumn), Me.dt740_004.RedditoDaTrustColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_004.RedditoDaTrustColumn), value, Me.dt740_004.RedditoDaTrustColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
