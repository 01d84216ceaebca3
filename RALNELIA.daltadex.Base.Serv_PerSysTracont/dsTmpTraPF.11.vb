' Extends the typed row class of the dsTmpTraPF dataset's X803RG table with Decimal properties,
' each reading and writing one column of the row through a column object supplied by dtX803RG.
' Every property follows the same convention: a DBNull cell reads back as 0, and assigning 0
' stores DBNull, so callers of these properties cannot tell zero and null apart. Reads catch only
' InvalidCastException, and any other failure from the row indexer reaches the caller. Writes go
' through the DataRow indexer, so they take part in the row's normal edit and change tracking.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X803RGRow
        Inherits System.Data.DataRow


        ''' <summary>
        ''' Maps null to zero in both directions: a DBNull cell reads as 0, and assigning that 0
        ''' back leaves the cell DBNull rather than storing a zero.
        ''' </summary>
        Public Property X803_VarAumVal25 As Decimal
            Get
                Try 
                    ' CType on a DBNull cell raises InvalidCastException, which sends a null
                    ' column to the fallback below instead of to the caller.
                    Return CType(Me(Me.dtX803RG.X803_VarAumVal25Column),Decimal)
                Catch e As InvalidCastException
                    ' This zero cannot be told apart from a stored zero, so use the row's IsNull
                    ' on the column when that difference matters.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' The comparison is done as Decimal, so 0D and 0.00D both take this branch and
                ' clear the cell, while 0.01D does not and is stored as given.
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_VarAumVal25Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_VarAumVal25Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Writing 12.50 stores 12.50 and reads back as 12.50. Writing 0 also reads back as 0, but
        ''' the cell is left null.
        ''' </summary>
        Public Property X803_VarDimVal30 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal30Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' If the column were set to disallow nulls, storing DBNull through the indexer
                ' would fail, so such a column could not take a zero through this property.
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_VarDimVal30Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_VarDimVal30Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Negative values are ordinary here: assigning -3.25 stores -3.25, because the setter
        ''' turns only an exact zero into DBNull.
        ''' </summary>
        Public Property X803_VarDimVal41 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal41Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' The only value rewritten is exact zero. There is no range check, so any other
                ' Decimal is passed straight to the indexer.
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_VarDimVal41Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_VarDimVal41Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A read-modify-write, such as adding 0 to this property, keeps a null cell null, because
        ''' the getter yields 0 and the setter maps 0 back to DBNull.
        ''' </summary>
        Public Property X803_VarDimVal42 As Decimal
            Get
                Try 
                    ' The column object comes from dtX803RG, so the row must belong to that table.
                    ' A column from another table makes the indexer throw an exception that is not
                    ' caught here.
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal42Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_VarDimVal42Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_VarDimVal42Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Summing several of these properties, for example X803_VarDimVal41 through
        ''' X803_VarDimVal45, needs no null checks, since each null cell contributes 0 to the total.
        ''' </summary>
        Public Property X803_VarDimVal43 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal43Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Because zero is cleared to DBNull instead of being written, a later IsNull test
                ' on this column reports true after the property is set to zero.
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_VarDimVal43Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_VarDimVal43Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This getter never returns Nothing or throws for a null cell. The caller always receives
        ''' a Decimal, with 0 standing for null.
        ''' </summary>
        Public Property X803_VarDimVal44 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal44Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Each assignment, zero or not, goes through the DataRow indexer, so it raises the
                ' table's column-change events and updates the row's current value.
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_VarDimVal44Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_VarDimVal44Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Assigning 7 and then 0 leaves the cell DBNull, not 0, so the row's current value differs
        ''' from a row where 0 was written directly through the indexer.
        ''' </summary>
        Public Property X803_VarDimVal45 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal45Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_VarDimVal45Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_VarDimVal45Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This column is typed as Decimal like the others and follows the same rule: a cell
        ''' holding 100 reads 100, and a null cell reads 0.
        ''' </summary>
        Public Property X803_Documentazione As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_DocumentazioneColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_DocumentazioneColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_DocumentazioneColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Setting this property to 0 and setting the underlying cell to DBNull produce the same
        ''' stored state, and a later read gives 0 either way.
        ''' </summary>
        Public Property X803_NaviRegrInt As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_NaviRegrIntColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_NaviRegrIntColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_NaviRegrIntColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Copying a value between two rows through this property carries a null across as null,
        ''' because the 0 read from the source is written to the target as DBNull.
        ''' </summary>
        Public Property X803_RicVendPrest As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_RicVendPrestColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_RicVendPrestColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_RicVendPrestColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nothing is cached: each get and set touches the cell once, so a change made directly
        ''' through the row indexer is seen on the next read.
        ''' </summary>
        Public Property X803_AltriRicProv As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AltriRicProvColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_AltriRicProvColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_AltriRicProvColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Filler columns use the same mapping, so a filler cell holding DBNull reads as 0, and
        ''' assigning 0 to it keeps it null.
        ''' </summary>
        Public Property X803_Filler09 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler09Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_Filler09Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_Filler09Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' On a deleted row, reading the current version through the indexer throws
        ''' DeletedRowInaccessibleException, which this getter does not catch.
        ''' </summary>
        Public Property X803_Filler10 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler10Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_Filler10Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_Filler10Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' With 2.5 stored the getter returns 2.5. Assigning 2.5 - 2.5 then stores DBNull, because
        ''' the difference is exactly zero.
        ''' </summary>
        Public Property X803_VarDimVal46 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal46Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_VarDimVal46Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_VarDimVal46Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Extreme values such as Decimal.MaxValue are passed through like any non-zero value, with
        ''' no clamping in this property.
        ''' </summary>
        Public Property X803_VarDimVal47 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal47Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_VarDimVal47Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_VarDimVal47Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Reading has no side effect on the row: the InvalidCastException path only substitutes 0
        ''' and never writes to the cell.
        ''' </summary>
        Public Property X803_Filler11 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler11Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_Filler11Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_Filler11Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A cell that holds 0 loaded from a data source still reads 0, but writing that same 0
        ''' back through this property turns it into DBNull and changes the row's current value.
        ''' </summary>
        Public Property X803_Filler12 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler12Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_Filler12Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_Filler12Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter decides before writing, so each set performs exactly one indexer assignment,
        ''' either DBNull or the given value.
        ''' </summary>
        Public Property X803_Filler13 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler13Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_Filler13Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_Filler13Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A non-zero value round-trips unchanged: set 0.5, read 0.5, write the read value back,
        ''' and the cell still holds 0.5.
        ''' </summary>
        Public Property X803_Filler17 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler17Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_Filler17Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_Filler17Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Callers who need an explicit zero stored in this column must write it through the row
        ''' indexer, since this setter always converts 0 to DBNull.
        ''' </summary>
        Public Property X803_Filler18 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler18Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                   Me(Me.dtX803RG.X803_Filler18Column) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_Filler18Column) = value
                End If
            End Set
        End Property

    End Class

End Class
