Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_011Row
        Inherits DataRowBase

        ''' <summary>
        ''' A5Serc2 has only this flagged read. There is no setter and no unflagged read for it
        ''' here, so writing this column needs the row indexer directly.
        ''' </summary>
        Public ReadOnly Property A5Serc2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.A5Serc2Column), dtIVA_011.A5Serc2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column: the setter accepts only values from -32768 to 32767. A wider value must be
        ''' narrowed by the caller first, and converting an out-of-range value with CShort raises
        ''' OverflowException rather than truncating it.
        ''' </summary>
        Public Property A10() As Short
            Get
                ' Each getter passes both the cell and the column name to the base helper. Take
                ' both from the same column object, so the name always matches the cell being read
                ' or written.
                Return MyBase.GetFieldShort(Me(dtIVA_011.A10Column), dtIVA_011.A10Column.ColumnName)
            End Get
            Set(ByVal fieldValue As Short)
                MyBase.SetField(Me(dtIVA_011.A10Column), fieldValue, dtIVA_011.A10Column.ColumnName)
            End Set
        End Property

        Public Property A11() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_011.A11Column), dtIVA_011.A11Column.ColumnName)
            End Get
            Set(ByVal fieldValue As String)
                MyBase.SetField(Me(dtIVA_011.A11Column), fieldValue, dtIVA_011.A11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A12Anno is a String column, while A12Imp next to it is a Long. The A12 fields do not
        ''' share a type.
        ''' </summary>
        Public Property A12Anno() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_011.A12AnnoColumn), dtIVA_011.A12AnnoColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As String)
                MyBase.SetField(Me(dtIVA_011.A12AnnoColumn), fieldValue, dtIVA_011.A12AnnoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The unflagged read passes False to GetFieldlong, so A12Imp and A12Imp(False) always
        ''' return the same value. The same pairing holds for A13, the F3x_Studi amounts and the
        ''' Ac1_ amounts. If that default changes, change it in every unflagged getter so each pair
        ''' stays consistent.
        ''' </summary>
        Public Property A12Imp() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.A12ImpColumn), dtIVA_011.A12ImpColumn.ColumnName, False)
            End Get
            Set(ByVal fieldValue As Long)
                MyBase.SetField(Me(dtIVA_011.A12ImpColumn), fieldValue, dtIVA_011.A12ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic tells this overload apart from the settable one by its Boolean argument.
        ''' Because it is ReadOnly, an assignment such as A12Imp(True) = x does not compile, and
        ''' values are always written through the parameterless property.
        ''' </summary>
        Public ReadOnly Property A12Imp(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.A12ImpColumn), dtIVA_011.A12ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A13() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.A13Column), dtIVA_011.A13Column.ColumnName, False)
            End Get
            Set(ByVal fieldValue As Long)
                MyBase.SetField(Me(dtIVA_011.A13Column), fieldValue, dtIVA_011.A13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A13(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.A13Column), dtIVA_011.A13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A14Bar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_011.A14BarColumn), dtIVA_011.A14BarColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As String)
                MyBase.SetField(Me(dtIVA_011.A14BarColumn), fieldValue, dtIVA_011.A14BarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CalcA15 and A15 are separate Short columns. Setting one never changes the other in this
        ''' class.
        ''' </summary>
        Public Property CalcA15() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIVA_011.CalcA15Column), dtIVA_011.CalcA15Column.ColumnName)
            End Get
            Set(ByVal fieldValue As Short)
                MyBase.SetField(Me(dtIVA_011.CalcA15Column), fieldValue, dtIVA_011.CalcA15Column.ColumnName)
            End Set
        End Property
        Public Property A15() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIVA_011.A15Column), dtIVA_011.A15Column.ColumnName)
            End Get
            Set(ByVal fieldValue As Short)
                MyBase.SetField(Me(dtIVA_011.A15Column), fieldValue, dtIVA_011.A15Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each F3x_Studi amount has a settable unflagged property plus a read-only flagged
        ''' overload. F35 is split into the StudiA and StudiB columns, with no combined accessor
        ''' here.
        ''' </summary>
        Public Property F31_Studi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.F31_StudiColumn), dtIVA_011.F31_StudiColumn.ColumnName, False)
            End Get
            Set(ByVal fieldValue As Long)
                MyBase.SetField(Me(dtIVA_011.F31_StudiColumn), fieldValue, dtIVA_011.F31_StudiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_Studi(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.F31_StudiColumn), dtIVA_011.F31_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F32_Studi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.F32_StudiColumn), dtIVA_011.F32_StudiColumn.ColumnName, False)
            End Get
            Set(ByVal fieldValue As Long)
                MyBase.SetField(Me(dtIVA_011.F32_StudiColumn), fieldValue, dtIVA_011.F32_StudiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F32_Studi(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.F32_StudiColumn), dtIVA_011.F32_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F33_Studi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.F33_StudiColumn), dtIVA_011.F33_StudiColumn.ColumnName, False)
            End Get
            Set(ByVal fieldValue As Long)
                MyBase.SetField(Me(dtIVA_011.F33_StudiColumn), fieldValue, dtIVA_011.F33_StudiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F33_Studi(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.F33_StudiColumn), dtIVA_011.F33_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F35_StudiA() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.F35_StudiAColumn), dtIVA_011.F35_StudiAColumn.ColumnName, False)
            End Get
            Set(ByVal fieldValue As Long)
                MyBase.SetField(Me(dtIVA_011.F35_StudiAColumn), fieldValue, dtIVA_011.F35_StudiAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F35_StudiA(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.F35_StudiAColumn), dtIVA_011.F35_StudiAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F35_StudiB() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.F35_StudiBColumn), dtIVA_011.F35_StudiBColumn.ColumnName, False)
            End Get
            Set(ByVal fieldValue As Long)
                MyBase.SetField(Me(dtIVA_011.F35_StudiBColumn), fieldValue, dtIVA_011.F35_StudiBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F35_StudiB(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.F35_StudiBColumn), dtIVA_011.F35_StudiBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BarNoVG through Situaz are String columns. This class returns whatever GetFieldString
        ''' yields for the cell, so callers cannot rely on it for a fixed length or a fixed set of
        ''' values.
        ''' </summary>
        Public Property BarNoVG() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_011.BarNoVGColumn), dtIVA_011.BarNoVGColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As String)
                MyBase.SetField(Me(dtIVA_011.BarNoVGColumn), fieldValue, dtIVA_011.BarNoVGColumn.ColumnName)
            End Set
        End Property
        Public Property AttPrev() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_011.AttPrevColumn), dtIVA_011.AttPrevColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As String)
                MyBase.SetField(Me(dtIVA_011.AttPrevColumn), fieldValue, dtIVA_011.AttPrevColumn.ColumnName)
            End Set
        End Property
        Public Property ImpresaSociale() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_011.ImpresaSocialeColumn), dtIVA_011.ImpresaSocialeColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As String)
                MyBase.SetField(Me(dtIVA_011.ImpresaSocialeColumn), fieldValue, dtIVA_011.ImpresaSocialeColumn.ColumnName)
            End Set
        End Property
        Public Property Startup() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_011.StartupColumn), dtIVA_011.StartupColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As String)
                MyBase.SetField(Me(dtIVA_011.StartupColumn), fieldValue, dtIVA_011.StartupColumn.ColumnName)
            End Set
        End Property
        Public Property Scioglimento() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_011.ScioglimentoColumn), dtIVA_011.ScioglimentoColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As String)
                MyBase.SetField(Me(dtIVA_011.ScioglimentoColumn), fieldValue, dtIVA_011.ScioglimentoColumn.ColumnName)
            End Set
        End Property
        Public Property SoggNoObb() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_011.SoggNoObbColumn), dtIVA_011.SoggNoObbColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As String)
                MyBase.SetField(Me(dtIVA_011.SoggNoObbColumn), fieldValue, dtIVA_011.SoggNoObbColumn.ColumnName)
            End Set
        End Property
        Public Property Situaz() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_011.SituazColumn), dtIVA_011.SituazColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As String)
                MyBase.SetField(Me(dtIVA_011.SituazColumn), fieldValue, dtIVA_011.SituazColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CausaEscl through Ac1_GG are Short columns read with GetFieldShort, which takes no
        ''' negative flag. Only the Long amount columns offer the flagged overload.
        ''' </summary>
        Public Property CausaEscl() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIVA_011.CausaEsclColumn), dtIVA_011.CausaEsclColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As Short)
                MyBase.SetField(Me(dtIVA_011.CausaEsclColumn), fieldValue, dtIVA_011.CausaEsclColumn.ColumnName)
            End Set
        End Property
        Public Property DisSocComodo() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIVA_011.DisSocComodoColumn), dtIVA_011.DisSocComodoColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As Short)
                MyBase.SetField(Me(dtIVA_011.DisSocComodoColumn), fieldValue, dtIVA_011.DisSocComodoColumn.ColumnName)
            End Set
        End Property
        Public Property SocNonOp() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIVA_011.SocNonOpColumn), dtIVA_011.SocNonOpColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As Short)
                MyBase.SetField(Me(dtIVA_011.SocNonOpColumn), fieldValue, dtIVA_011.SocNonOpColumn.ColumnName)
            End Set
        End Property
        Public Property Irap() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIVA_011.IrapColumn), dtIVA_011.IrapColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As Short)
                MyBase.SetField(Me(dtIVA_011.IrapColumn), fieldValue, dtIVA_011.IrapColumn.ColumnName)
            End Set
        End Property
        Public Property IVA() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIVA_011.IVAColumn), dtIVA_011.IVAColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As Short)
                MyBase.SetField(Me(dtIVA_011.IVAColumn), fieldValue, dtIVA_011.IVAColumn.ColumnName)
            End Set
        End Property
        Public Property CasiPart() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIVA_011.CasiPartColumn), dtIVA_011.CasiPartColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As Short)
                MyBase.SetField(Me(dtIVA_011.CasiPartColumn), fieldValue, dtIVA_011.CasiPartColumn.ColumnName)
            End Set
        End Property
        Public Property Ac1_GG() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIVA_011.Ac1_GGColumn), dtIVA_011.Ac1_GGColumn.ColumnName)
            End Get
            Set(ByVal fieldValue As Short)
                MyBase.SetField(Me(dtIVA_011.Ac1_GGColumn), fieldValue, dtIVA_011.Ac1_GGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Ac1_Beni, Ac1_ImmA10 and Ac1_ImmAb follow the amount pattern. The unflagged get passes
        ''' False, the flagged get forwards the caller's flag, and the setter takes a Long.
        ''' </summary>
        Public Property Ac1_Beni() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.Ac1_BeniColumn), dtIVA_011.Ac1_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal fieldValue As Long)
                MyBase.SetField(Me(dtIVA_011.Ac1_BeniColumn), fieldValue, dtIVA_011.Ac1_BeniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1_Beni(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.Ac1_BeniColumn), dtIVA_011.Ac1_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Ac1_ImmA10 reads its own column, not A10. A10 is a Short with no flagged read, while
        ''' this is a Long with a flagged overload.
        ''' </summary>
        Public Property Ac1_ImmA10() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.Ac1_ImmA10Column), dtIVA_011.Ac1_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal fieldValue As Long)
                MyBase.SetField(Me(dtIVA_011.Ac1_ImmA10Column), fieldValue, dtIVA_011.Ac1_ImmA10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1_ImmA10(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.Ac1_ImmA10Column), dtIVA_011.Ac1_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac1_ImmAb() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.Ac1_ImmAbColumn), dtIVA_011.Ac1_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal fieldValue As Long)
                MyBase.SetField(Me(dtIVA_011.Ac1_ImmAbColumn), fieldValue, dtIVA_011.Ac1_ImmAbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1_ImmAb(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_011.Ac1_ImmAbColumn), dtIVA_011.Ac1_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
