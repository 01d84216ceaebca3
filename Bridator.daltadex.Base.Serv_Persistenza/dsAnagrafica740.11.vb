Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica740
    Inherits DataSetBase

    Partial Public Class _740_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Reads and writes go through the DataColumn object rather than a name string, so they
        ''' follow whatever column the table exposes as RichDIColumn.
        ''' </summary>
        Public Property RichDI() As String
            Get
                ' The column is fetched from the table on every access and is not cached in the
                ' row.
                Dim dc As DataColumn = Me.dt740_088.RichDIColumn
                ' Me.Item(dc) returns the raw stored value, which is DBNull.Value for an empty
                ' field. The String this property returns comes from GetFieldString, which gets
                ' that value and the column name.
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter reads the current value before writing. On a deleted row, Me.Item(dc)
                ' throws DeletedRowInaccessibleException here, before SetField is reached.
                Dim dc As DataColumn = Me.dt740_088.RichDIColumn
                ' This property does no checking of its own. SetField gets the stored value, the
                ' new value and the column name, and any rule on the value belongs to it.
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each property below has the same shape. Its Get and Set must name the same ...Column
        ''' member, or reads and writes will land on different fields. A new column needs both a
        ''' ...Column member on _740_088DataTable and a property written this way.
        ''' </summary>
        Public Property RichR() As String
            Get
                ' Holding the column in dc and reusing it for both the value and the name means
                ' the two arguments always refer to the same column. The other part of this class
                ' gets the same result only by naming the ...Column member twice in each call.
                Dim dc As DataColumn = Me.dt740_088.RichRColumn
                ' Me.Item(dc) is the DataRow default indexer, the same one the other part of this
                ' class reaches as Me(...). While an edit opened with BeginEdit is in progress it
                ' returns the proposed value, otherwise the current one.
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Nothing is kept between the two accessors, so a read followed by a write looks
                ' the column up twice, once in each.
                Dim dc As DataColumn = Me.dt740_088.RichRColumn
                ' The first argument is whatever Item returns at this moment. If an edit is open,
                ' SetField therefore sees the proposed value rather than the last accepted one.
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichS through RichX carry on the single-letter request columns from the other part of
        ''' this class. Each accessor pair uses only its own ...Column member.
        ''' </summary>
        Public Property RichS() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichSColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichSColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichT and RichTR further down are separate columns, so writing one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property RichT() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichTColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichTColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        Public Property RichU() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichUColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichUColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' In this run U is followed directly by W, with no property for V between them. A loop
        ''' that builds names from consecutive letters has to allow for that gap as well as the ones
        ''' noted in the other part of this class.
        ''' </summary>
        Public Property RichW() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichWColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichWColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichX is distinct from RichxMille below. Visual Basic ignores case in names, so only the
        ''' suffix tells them apart, not the capital X.
        ''' </summary>
        Public Property RichX() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichXColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichXColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From RichIvs on, the request names are multi-letter codes rather than single letters.
        ''' They use the same accessor shape, but the letter sequence above does not produce them.
        ''' </summary>
        Public Property RichIvs() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichIvsColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichIvsColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichConPro maps only to RichConProColumn. No other property in this class reads or
        ''' writes that column.
        ''' </summary>
        Public Property RichConPro() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichConProColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichConProColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichFC shares letters with RichF and RichC in the other part of this class, but it maps
        ''' only to RichFCColumn.
        ''' </summary>
        Public Property RichFC() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichFCColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichFCColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichCE is likewise independent of RichC and RichE, and setting it changes neither of
        ''' them.
        ''' </summary>
        Public Property RichCE() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichCEColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichCEColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichTR has its own column apart from RichT above. Code that matches names by prefix
        ''' would catch both.
        ''' </summary>
        Public Property RichTR() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichTRColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichTRColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichComp is one request column. The Comp... properties further down each have their own
        ''' columns, and nothing here ties them to this one.
        ''' </summary>
        Public Property RichComp() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichCompColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichCompColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichLM maps only to RichLMColumn, not to RichL or RichM. CompFamLM further down uses the
        ''' same LM ending but writes a different column.
        ''' </summary>
        Public Property RichLM() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichLMColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichLMColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichAcconti and RichAC begin with the same letters. Because Visual Basic names ignore
        ''' case, a lookup by name prefix would match both.
        ''' </summary>
        Public Property RichAcconti() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichAccontiColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichAccontiColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichVO is a column of its own, separate from RichVers in the other part of this class
        ''' and from CompV below.
        ''' </summary>
        Public Property RichVO() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichVOColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichVOColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing RichxMille changes only RichxMilleColumn. Nothing in this class converts or
        ''' checks its value before it reaches SetField.
        ''' </summary>
        Public Property RichxMille() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichxMilleColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichxMilleColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichLC stands apart from RichL and RichC. Each of the three properties writes only its
        ''' own column.
        ''' </summary>
        Public Property RichLC() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichLCColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichLCColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichNR is independent of RichN and RichR, whatever the shared letters suggest.
        ''' </summary>
        Public Property RichNR() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichNRColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichNRColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichDel is an ordinary string column. Setting it stores a value through SetField and
        ''' does not call Delete on the row.
        ''' </summary>
        Public Property RichDel() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichDelColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichDelColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichDirCam is the last Rich property in this file, and the Comp group starts immediately
        ''' after it.
        ''' </summary>
        Public Property RichDirCam() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.RichDirCamColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.RichDirCamColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Comp properties follow the same pattern as the Rich ones, and only the column they
        ''' pass differs.
        ''' </summary>
        Public Property CompVers() As String
            Get
                ' CompVers matches RichVers by name only. Nothing in this class keeps the two
                ' consistent, so writing one leaves the other as it was.
                Dim dc As DataColumn = Me.dt740_088.CompVersColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompVersColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompFamLM, CompFamF, CompFamG and CompFamD each have their own column. They are separate
        ''' from CompFam further down and from CompF, CompG and CompD.
        ''' </summary>
        Public Property CompFamLM() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompFamLMColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompFamLMColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompFamF is not derived from CompFam or CompF. Each of those three properties reads its
        ''' value straight from its own column.
        ''' </summary>
        Public Property CompFamF() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompFamFColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompFamFColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompFamG writes only CompFamGColumn, so updating CompG or CompFam does not change it.
        ''' </summary>
        Public Property CompFamG() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompFamGColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompFamGColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompFamD is separate from CompD below and from RichD in the other part of this class.
        ''' </summary>
        Public Property CompFamD() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompFamDColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompFamDColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompV is a different column from CompVers, even though both names start with the same
        ''' letters.
        ''' </summary>
        Public Property CompV() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompVColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompVColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompEre matches RichEre by name, but each property stores its own value with no copying
        ''' between them.
        ''' </summary>
        Public Property CompEre() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompEreColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompEreColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompFam holds its own value. In this class the CompFam... columns above are neither
        ''' computed from it nor written to it.
        ''' </summary>
        Public Property CompFam() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompFamColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompFamColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompQuo and RichQuo are independent columns, so a change to one needs a separate write
        ''' to the other if both must agree.
        ''' </summary>
        Public Property CompQuo() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompQuoColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompQuoColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompAC is its own column, distinct from CompA and CompC, in the same way that RichAC is
        ''' kept apart from RichA and RichC.
        ''' </summary>
        Public Property CompAC() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompACColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompACColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompA to CompG match RichA to RichG by letter. The Rich letters continue well past G, so
        ''' code that pairs them by letter has to stop at CompG, the last Comp letter property in
        ''' this file.
        ''' </summary>
        Public Property CompA() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompAColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompAColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompB, like every other property in this file, returns whatever GetFieldString produces
        ''' for the stored value. No default is applied in this class.
        ''' </summary>
        Public Property CompB() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompBColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompBColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        Public Property CompC() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompCColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompCColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompD maps to CompDColumn alone and is not tied to CompFamD above.
        ''' </summary>
        Public Property CompD() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompDColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompDColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        Public Property CompE() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompEColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompEColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompF is separate from CompFamF above. The two can hold different values at the same
        ''' time.
        ''' </summary>
        Public Property CompF() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompFColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompFColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompG is the last property in this part of the class. A new Comp column needs a matching
        ''' ...Column member and an accessor pair of this same shape.
        ''' </summary>
        Public Property CompG() As String
            Get
                Dim dc As DataColumn = Me.dt740_088.CompGColumn
                Return Me.GetFieldString(Me.Item(dc), dc.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim dc As DataColumn = Me.dt740_088.CompGColumn
                Me.SetField(Me.Item(dc), value, dc.ColumnName)
            End Set
        End Property

    End Class

End Class
