' Exposes typed read and write properties over columns of the _F24_001 row of
' dsTraVer_Dichiarazione, so callers work with String and Short values instead of raw column
' objects. Every getter reads the row's current value through the default indexer, keyed by a
' column object from dtF24_001. It hands that value, with the column's ColumnName, to the
' inherited GetFieldString or GetFieldShort helper. Every setter hands the current value, the new
' value and the column name to the inherited generic SetField, typed to match the property. The
' properties keep no state of their own, so reads and writes can come in any order, and only
' TipoDich screens a value before storing it.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' The property type decides the helper pair. String properties read with GetFieldString
        ''' and write with SetField(Of String), and every String property below follows this
        ''' pattern. A new String column is added by copying this block and changing only the three
        ''' column references.
        ''' </summary>
        Public Property OraVarIrap1() As String
            Get
                ' Me(column) is the DataRow indexer, so the helper receives the stored value as an
                ' Object plus the column name. Any handling of a DBNull value is left to
                ' GetFieldString and is not done in this getter.
                Return Me.GetFieldString(Me(dtF24_001.OraVarIrap1Column), dtF24_001.OraVarIrap1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current value goes first and the new value second, so SetField receives
                ' both. The column object in the indexer and the column whose ColumnName is passed
                ' must be the same one, or the value and the name handed over would not match.
                Me.SetField(Of String)(Me(dtF24_001.OraVarIrap1Column), value, dtF24_001.OraVarIrap1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar and OraVar properties come in pairs for Irap2, DCam, IvaPar and IVS, and each
        ''' pair maps two separate String columns. Nothing here links the two values of a pair, so
        ''' keeping them consistent is up to callers.
        ''' </summary>
        Public Property DatVarIrap2() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DatVarIrap2Column), dtF24_001.DatVarIrap2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.DatVarIrap2Column), value, dtF24_001.DatVarIrap2Column.ColumnName)
            End Set
        End Property

        Public Property OraVarIrap2() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.OraVarIrap2Column), dtF24_001.OraVarIrap2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.OraVarIrap2Column), value, dtF24_001.OraVarIrap2Column.ColumnName)
            End Set
        End Property

        Public Property DatVarDCam() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DatVarDCamColumn), dtF24_001.DatVarDCamColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.DatVarDCamColumn), value, dtF24_001.DatVarDCamColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarDCam() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.OraVarDCamColumn), dtF24_001.OraVarDCamColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.OraVarDCamColumn), value, dtF24_001.OraVarDCamColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarIvaPar() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DatVarIvaParColumn), dtF24_001.DatVarIvaParColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.DatVarIvaParColumn), value, dtF24_001.DatVarIvaParColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarIvaPar() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.OraVarIvaParColumn), dtF24_001.OraVarIvaParColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.OraVarIvaParColumn), value, dtF24_001.OraVarIvaParColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarIVS() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DatVarIVSColumn), dtF24_001.DatVarIVSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.DatVarIVSColumn), value, dtF24_001.DatVarIVSColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarIVS() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.OraVarIVSColumn), dtF24_001.OraVarIVSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.OraVarIVSColumn), value, dtF24_001.OraVarIVSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the first Short property. Short columns read through GetFieldShort and write
        ''' through SetField(Of Short), so turning the stored Object into a Short happens inside the
        ''' helper, not in this code.
        ''' </summary>
        Public Property PeriodoOld() As Short
            Get
                ' The getter returns whatever GetFieldShort produces, and it applies no default
                ' value or range of its own.
                Return Me.GetFieldShort(Me(dtF24_001.PeriodoOldColumn), dtF24_001.PeriodoOldColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dtF24_001.PeriodoOldColumn), value, dtF24_001.PeriodoOldColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatRif1 to DatRif4 and NumRif1 to NumRif4 form four numbered pairs of independent String
        ''' columns. The numbering exists only in the names, so the slots cannot be looped over, and
        ''' each one is read and written on its own.
        ''' </summary>
        Public Property DatRif1() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DatRif1Column), dtF24_001.DatRif1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.DatRif1Column), value, dtF24_001.DatRif1Column.ColumnName)
            End Set
        End Property

        Public Property NumRif1() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.NumRif1Column), dtF24_001.NumRif1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.NumRif1Column), value, dtF24_001.NumRif1Column.ColumnName)
            End Set
        End Property

        Public Property DatRif2() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DatRif2Column), dtF24_001.DatRif2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.DatRif2Column), value, dtF24_001.DatRif2Column.ColumnName)
            End Set
        End Property

        Public Property NumRif2() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.NumRif2Column), dtF24_001.NumRif2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.NumRif2Column), value, dtF24_001.NumRif2Column.ColumnName)
            End Set
        End Property

        Public Property DatRif3() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DatRif3Column), dtF24_001.DatRif3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.DatRif3Column), value, dtF24_001.DatRif3Column.ColumnName)
            End Set
        End Property

        Public Property NumRif3() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.NumRif3Column), dtF24_001.NumRif3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.NumRif3Column), value, dtF24_001.NumRif3Column.ColumnName)
            End Set
        End Property

        Public Property DatRif4() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DatRif4Column), dtF24_001.DatRif4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.DatRif4Column), value, dtF24_001.DatRif4Column.ColumnName)
            End Set
        End Property

        Public Property NumRif4() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.NumRif4Column), dtF24_001.NumRif4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.NumRif4Column), value, dtF24_001.NumRif4Column.ColumnName)
            End Set
        End Property

        Public Property CodFisCoob() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.CodFisCoobColumn), dtF24_001.CodFisCoobColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.CodFisCoobColumn), value, dtF24_001.CodFisCoobColumn.ColumnName)
            End Set
        End Property

        Public Property CodIdCood() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_001.CodIdCoodColumn), dtF24_001.CodIdCoodColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dtF24_001.CodIdCoodColumn), value, dtF24_001.CodIdCoodColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only this setter validates its input. The getter is a plain GetFieldShort read, so a
        ''' value outside 0 to 5 that reached the row by any path other than this setter is still
        ''' returned as it is.
        ''' </summary>
        Public Property TipoDich() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_001.TipoDichColumn), dtF24_001.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring search in the literal, not a numeric comparison, and a
                ' Short's ToString never contains a pipe. So only the single digits 0 to 5 match.
                ' For example, 3 gives "3", which is found, so the value is stored. 7 gives "7",
                ' which is not found. 12 gives "12", which is not a substring because the digits
                ' are separated by pipes. -1 gives "-1", which is also not found.
                If Not ("0|1|2|3|4|5").Contains(value.ToString) Then
                    ' A rejected value raises no exception. A message box names the value, the
                    ' TipoDich column and the F24_001 table, and the row keeps its previous value.
                    ' Callers therefore cannot detect the rejection from the setter itself.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella F24_001", value.ToString))
                Else
                    ' An accepted value from 0 to 5 is written through the same SetField(Of Short)
                    ' path as every other Short column.
                    Me.SetField(Of Short)(Me(dtF24_001.TipoDichColumn), value, dtF24_001.TipoDichColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike TipoDich, the related PrgTipoDich and TipoDich Short setters from here on (Red,
        ''' Irap, Semp770, CNM) store any Short value without a range check.
        ''' </summary>
        Public Property PrgTipoDichRed() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_001.PrgTipoDichRedColumn), dtF24_001.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dtF24_001.PrgTipoDichRedColumn), value, dtF24_001.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property

        Public Property ReddIrap() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_001.ReddIrapColumn), dtF24_001.ReddIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dtF24_001.ReddIrapColumn), value, dtF24_001.ReddIrapColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichIrap() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_001.PrgTipoDichIrapColumn), dtF24_001.PrgTipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dtF24_001.PrgTipoDichIrapColumn), value, dtF24_001.PrgTipoDichIrapColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDichSemp770() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_001.TipoDichSemp770Column), dtF24_001.TipoDichSemp770Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dtF24_001.TipoDichSemp770Column), value, dtF24_001.TipoDichSemp770Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CorrIntParz770 sits among Short properties but is a String column, so it uses
        ''' GetFieldString and SetField(Of String). Changing its type means changing both the helper
        ''' and the type argument together.
        ''' </summary>
        Public Property CorrIntParz770() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.CorrIntParz770Column), dtF24_001.CorrIntParz770Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.CorrIntParz770Column), value, dtF24_001.CorrIntParz770Column.ColumnName)
            End Set
        End Property

        Public Property TipoDichIrap() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_001.TipoDichIrapColumn), dtF24_001.TipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dtF24_001.TipoDichIrapColumn), value, dtF24_001.TipoDichIrapColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_001.TipoDichCNMColumn), dtF24_001.TipoDichCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dtF24_001.TipoDichCNMColumn), value, dtF24_001.TipoDichCNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpDal and ImpAl are kept as Strings, not numbers, so this class enforces no numeric
        ''' format and no ordering between the two values.
        ''' </summary>
        Public Property ImpDal() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.ImpDalColumn), dtF24_001.ImpDalColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.ImpDalColumn), value, dtF24_001.ImpDalColumn.ColumnName)
            End Set
        End Property

        Public Property ImpAl() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.ImpAlColumn), dtF24_001.ImpAlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.ImpAlColumn), value, dtF24_001.ImpAlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The row does not interpret the content of Simulazione. It reads and writes the value
        ''' like the other text fields, with no check.
        ''' </summary>
        Public Property Simulazione() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.SimulazioneColumn), dtF24_001.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.SimulazioneColumn), value, dtF24_001.SimulazioneColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_001.PrgTipoDichCNMColumn), dtF24_001.PrgTipoDichCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dtF24_001.PrgTipoDichCNMColumn), value, dtF24_001.PrgTipoDichCNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodAnaSocDic, DenSocDic, IndFisDic and CapFisDic are four independent String columns
        ''' that share the Dic suffix. Each goes through the same unchecked read and write path, so
        ''' nothing ties them to one another.
        ''' </summary>
        Public Property CodAnaSocDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.CodAnaSocDicColumn), dtF24_001.CodAnaSocDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.CodAnaSocDicColumn), value, dtF24_001.CodAnaSocDicColumn.ColumnName)
            End Set
        End Property

        Public Property DenSocDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.DenSocDicColumn), dtF24_001.DenSocDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.DenSocDicColumn), value, dtF24_001.DenSocDicColumn.ColumnName)
            End Set
        End Property

        Public Property IndFisDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.IndFisDicColumn), dtF24_001.IndFisDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.IndFisDicColumn), value, dtF24_001.IndFisDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A property added after this one needs a matching Column member on dtF24_001, because
        ''' each accessor compiles against that column object and its ColumnName.
        ''' </summary>
        Public Property CapFisDic() As String
            Get
                Return Me.GetFieldString(Me(dtF24_001.CapFisDicColumn), dtF24_001.CapFisDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dtF24_001.CapFisDicColumn), value, dtF24_001.CapFisDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
