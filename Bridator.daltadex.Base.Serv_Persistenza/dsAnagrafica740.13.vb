Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsAnagrafica740
    Inherits DataSetBase
    
    Partial Public Class _740_088Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' All properties follow one pattern. The getter passes the column's current value and
        ''' that column's name to GetFieldShort. The setter passes the new value and the same
        ''' name to SetField. When adding a column, take both arguments from the same Column
        ''' object, or an accessor would read or write one column while naming another.
        ''' </summary>
        Public Property NumCR_V As Short
            Get
                ' The Short type bounds every count to -32768..32767. A caller converting a
                ' larger Integer, for example CShort(40000), gets an OverflowException before
                ' the setter runs, so the column never receives the out-of-range value.
                Return Me.GetFieldShort(Me(dt740_088.NumCR_VColumn), dt740_088.NumCR_VColumn.ColumnName)
            End Get
            Set
                ' Each setter writes only its own column, so no other count in this row
                ' changes as a side effect.
                Me.SetField(Me(dt740_088.NumCR_VColumn), value, dt740_088.NumCR_VColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumCR_V and NumCR_XII are two separate columns; neither setter touches the other.
        ''' </summary>
        Public Property NumCR_XII As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumCR_XIIColumn), dt740_088.NumCR_XIIColumn.ColumnName)
            End Get
            Set
                ' No type argument is written on SetField here, unlike the SetField(Of Short)
                ' calls elsewhere in the class. The overload and its type are resolved from the
                ' arguments: the current cell as Me(column) returns it, the Short value and the
                ' name String.
                Me.SetField(Me(dt740_088.NumCR_XIIColumn), value, dt740_088.NumCR_XIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' value written in lowercase inside this setter is the same implicit setter parameter as
        ''' Value, because names in the language ignore case.
        ''' </summary>
        Public Property NumD As Short
            Get
                ' Me(column) is the row indexer that takes a DataColumn. A column object belonging
                ' to another table makes it throw instead of returning a value, so the column must
                ' come from this row's own table.
                Return Me.GetFieldShort(Me(dt740_088.NumDColumn), dt740_088.NumDColumn.ColumnName)
            End Get
            Set
                ' The old cell is read as the first argument before SetField runs. On a row in the
                ' Deleted state that read throws, so nothing is written.
                Me.SetField(Me(dt740_088.NumDColumn), value, dt740_088.NumDColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE As Short
            Get
                ' How a DBNull cell becomes a Short is settled inside GetFieldShort, whether that
                ' gives a default number or an error. This getter returns its result unchanged.
                Return Me.GetFieldShort(Me(dt740_088.NumEColumn), dt740_088.NumEColumn.ColumnName)
            End Get
            Set
                ' Beyond the Short bounds nothing here restricts the count. A negative number such
                ' as -1 passes straight to SetField, so any narrower range must be enforced there
                ' or by the caller.
                Me.SetField(Me(dt740_088.NumEColumn), value, dt740_088.NumEColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumF As Short
            Get
                ' ColumnName is read from the column object on every call and not kept in the row.
                ' If the column is renamed on the table, later calls pass the new name.
                Return Me.GetFieldShort(Me(dt740_088.NumFColumn), dt740_088.NumFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumFColumn), value, dt740_088.NumFColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumG As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumGColumn), dt740_088.NumGColumn.ColumnName)
            End Get
            Set
                ' The same column object supplies both the cell and its name. Copying this line
                ' for a new column means changing both references together.
                Me.SetField(Me(dt740_088.NumGColumn), value, dt740_088.NumGColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumH As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumHColumn), dt740_088.NumHColumn.ColumnName)
            End Get
            Set
                ' Setting NumH to 7 writes 7 into NumH's column only. NumHSezI and NumHSezII keep
                ' whatever they held before.
                Me.SetField(Me(dt740_088.NumHColumn), value, dt740_088.NumHColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumHSezI and NumHSezII are stored in columns separate from NumH. Setting either one
        ''' leaves NumH unchanged, so keeping the three consistent is up to the caller.
        ''' </summary>
        Public Property NumHSezI As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumHSezIColumn), dt740_088.NumHSezIColumn.ColumnName)
            End Get
            Set
                ' Reading NumHSezI afterwards still returns its own stored number. No value is
                ' derived from NumH.
                Me.SetField(Me(dt740_088.NumHSezIColumn), value, dt740_088.NumHSezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumHSezII As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumHSezIIColumn), dt740_088.NumHSezIIColumn.ColumnName)
            End Get
            Set
                ' A caller that keeps NumH equal to NumHSezI plus NumHSezII, for example 3 + 4 =
                ' 7, must write NumH itself after setting both.
                Me.SetField(Me(dt740_088.NumHSezIIColumn), value, dt740_088.NumHSezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumL As Short
            Get
                ' NumL is read from its own column. It is not computed from the numbered NumL
                ' entries below it.
                Return Me.GetFieldShort(Me(dt740_088.NumLColumn), dt740_088.NumLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumLColumn), value, dt740_088.NumLColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumL1 through NumL27 each have a column of their own, separate from NumL. Writing
        ''' any of them never adjusts NumL or another NumL entry.
        ''' </summary>
        Public Property NumL1 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumL1Column), dt740_088.NumL1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumL1Column), value, dt740_088.NumL1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The suffixes run 1, 2, 4, 10, 14, 15, 16, 25, 26 and 27, not every number in between.
        ''' Code that builds a property name from a number, such as NumL3, finds no property of that
        ''' name here.
        ''' </summary>
        Public Property NumL2 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumL2Column), dt740_088.NumL2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumL2Column), value, dt740_088.NumL2Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL4 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumL4Column), dt740_088.NumL4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumL4Column), value, dt740_088.NumL4Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL10 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumL10Column), dt740_088.NumL10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumL10Column), value, dt740_088.NumL10Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL14 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumL14Column), dt740_088.NumL14Column.ColumnName)
            End Get
            Set
                ' NumL14, NumL15 and NumL16 have consecutive numbers but are still separate
                ' columns. Setting NumL15 leaves its two neighbours as they were.
                Me.SetField(Me(dt740_088.NumL14Column), value, dt740_088.NumL14Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL15 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumL15Column), dt740_088.NumL15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumL15Column), value, dt740_088.NumL15Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL16 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumL16Column), dt740_088.NumL16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumL16Column), value, dt740_088.NumL16Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL25 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumL25Column), dt740_088.NumL25Column.ColumnName)
            End Get
            Set
                ' Writing 0 here stores 0 in NumL25 alone. NumL26 and NumL27 are not cleared with
                ' it.
                Me.SetField(Me(dt740_088.NumL25Column), value, dt740_088.NumL25Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL26 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumL26Column), dt740_088.NumL26Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumL26Column), value, dt740_088.NumL26Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL27 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumL27Column), dt740_088.NumL27Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumL27Column), value, dt740_088.NumL27Column.ColumnName)
            End Set
        End Property
        
        Public Property NumM As Short
            Get
                ' NumM returns only the number stored in its column. It is not a sum of the
                ' NumMSez_ counts.
                Return Me.GetFieldShort(Me(dt740_088.NumMColumn), dt740_088.NumMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumMColumn), value, dt740_088.NumMColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The NumMSez_ counts are held apart from NumM and from one another, and no setter
        ''' here updates NumM when they change.
        ''' </summary>
        Public Property NumMSez_RM33 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumMSez_RM33Column), dt740_088.NumMSez_RM33Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumMSez_RM33Column), value, dt740_088.NumMSez_RM33Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The NumMSez_ suffixes are labels, not a sequence: RM33, RM61, IIIB, RM81 and RM82 appear
        ''' in that order. A loop over them needs its own list of names.
        ''' </summary>
        Public Property NumMSez_RM61 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumMSez_RM61Column), dt740_088.NumMSez_RM61Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumMSez_RM61Column), value, dt740_088.NumMSez_RM61Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_IIIB As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumMSez_IIIBColumn), dt740_088.NumMSez_IIIBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumMSez_IIIBColumn), value, dt740_088.NumMSez_IIIBColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM81 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumMSez_RM81Column), dt740_088.NumMSez_RM81Column.ColumnName)
            End Get
            Set
                ' NumMSez_RM81 and NumMSez_RM82 are separate columns despite the adjacent
                ' suffixes. One assignment changes exactly one of them.
                Me.SetField(Me(dt740_088.NumMSez_RM81Column), value, dt740_088.NumMSez_RM81Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM82 As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumMSez_RM82Column), dt740_088.NumMSez_RM82Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumMSez_RM82Column), value, dt740_088.NumMSez_RM82Column.ColumnName)
            End Set
        End Property
        
        Public Property NumQ As Short
            Get
                ' NumQ is read directly from its column and returns only what was last stored
                ' there.
                Return Me.GetFieldShort(Me(dt740_088.NumQColumn), dt740_088.NumQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumQColumn), value, dt740_088.NumQColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumQSezIII is held in its own column beside NumQ. Writing one never updates the
        ''' other.
        ''' </summary>
        Public Property NumQSezIII As Short
            Get
                ' Reading NumQSezIII returns only its own stored count. Changing NumQ earlier does
                ' not alter what this getter gives back.
                Return Me.GetFieldShort(Me(dt740_088.NumQSezIIIColumn), dt740_088.NumQSezIIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumQSezIIIColumn), value, dt740_088.NumQSezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumR As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumRColumn), dt740_088.NumRColumn.ColumnName)
            End Get
            Set
                ' NumR follows the same one-column pattern. The old cell, the new Short and the
                ' name go to SetField in that order.
                Me.SetField(Me(dt740_088.NumRColumn), value, dt740_088.NumRColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumSColumn), dt740_088.NumSColumn.ColumnName)
            End Get
            Set
                ' NumS is written alone. The NumS_ entries that follow are not updated from it.
                Me.SetField(Me(dt740_088.NumSColumn), value, dt740_088.NumSColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumS_D through NumS_H use columns separate from NumD through NumH. A value set on
        ''' one side is not mirrored to the other.
        ''' </summary>
        Public Property NumS_D As Short
            Get
                ' NumS_D reads NumS_DColumn, never NumDColumn. After NumD = 2 and NumS_D = 5, each
                ' getter returns the number set on it.
                Return Me.GetFieldShort(Me(dt740_088.NumS_DColumn), dt740_088.NumS_DColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumS_DColumn), value, dt740_088.NumS_DColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_E As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumS_EColumn), dt740_088.NumS_EColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumS_EColumn), value, dt740_088.NumS_EColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_F As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumS_FColumn), dt740_088.NumS_FColumn.ColumnName)
            End Get
            Set
                ' Setting NumS_F does not touch NumS_F_RS23 or NumF. Each holds the last value
                ' assigned to it.
                Me.SetField(Me(dt740_088.NumS_FColumn), value, dt740_088.NumS_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_G As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumS_GColumn), dt740_088.NumS_GColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumS_GColumn), value, dt740_088.NumS_GColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_H As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.NumS_HColumn), dt740_088.NumS_HColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumS_HColumn), value, dt740_088.NumS_HColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumS_F_RS23 and NumS_G_RS22 sit beside NumS_F and NumS_G as independent columns.
        ''' None of these four setters adjusts the others.
        ''' </summary>
        Public Property NumS_F_RS23 As Short
            Get
                ' A caller may add NumS_F and NumS_F_RS23 in Integer, for example 20000 + 15000 =
                ' 35000. That sum can be held but not assigned back to either property, because it
                ' exceeds the Short range.
                Return Me.GetFieldShort(Me(dt740_088.NumS_F_RS23Column), dt740_088.NumS_F_RS23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.NumS_F_RS23Column), value, dt740_088.NumS_F_RS23Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_G_RS22 As Short
            Get
                ' Like NumS_F_RS23, this getter reads only its own column. Its value is not
                ' derived from NumS_G.
                Return Me.GetFieldShort(Me(dt740_088.NumS_G_RS22Column), dt740_088.NumS_G_RS22Column.ColumnName)
            End Get
            Set
                ' Each setter here writes a single column through its own SetField call. Filling
                ' every count of a row takes one assignment per property.
                Me.SetField(Me(dt740_088.NumS_G_RS22Column), value, dt740_088.NumS_G_RS22Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
