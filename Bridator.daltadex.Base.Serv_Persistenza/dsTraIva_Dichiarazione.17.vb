Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' All properties share one shape. The getter and the setter each name the same column
        ''' twice: once for the indexer and once for its ColumnName. When adding or copying a
        ''' property, change all four references together. A mismatch would let the getter read one
        ''' column while the setter writes another. Nothing would fail to compile, since every
        ''' column is a DataColumn and every value is a String.
        ''' </summary>
        Public Property CompA As String
            Get
                ' The current cell value is passed as an Object, so it can be DBNull when the box
                ' has never been filled. Turning it into a String is left entirely to
                ' GetFieldString; the property adds no handling of its own.
                Return GetFieldString(Me(dtIVA_088.CompAColumn), dtIVA_088.CompAColumn.ColumnName)
            End Get
            Set(value As String)
                ' The current value is read through the indexer before SetField runs. Assigning to
                ' a row that has been deleted therefore raises DeletedRowInaccessibleException
                ' before the new value reaches the helper.
                SetField(Me(dtIVA_088.CompAColumn), value, dtIVA_088.CompAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompA_S3A reads and writes its own column, CompA_S3AColumn. Writing it leaves CompA
        ''' unchanged even though the names share a prefix, because the suffix marks a separate box
        ''' and not a part stored inside CompA.
        ''' </summary>
        Public Property CompA_S3A As String
            Get
                ' The getter passes the raw cell value and the column name, in that order. Any
                ' conversion happens in GetFieldString, so a change there affects each property of
                ' this row type at once.
                Return GetFieldString(Me(dtIVA_088.CompA_S3AColumn), dtIVA_088.CompA_S3AColumn.ColumnName)
            End Get
            Set(value As String)
                ' The setter passes the value now in the cell first, the incoming value second and
                ' the column name last. A new setter should keep this order, since all setters in
                ' this class use it.
                SetField(Me(dtIVA_088.CompA_S3AColumn), value, dtIVA_088.CompA_S3AColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompC returns a String, so a caller doing arithmetic has to parse the getter's result
        ''' first. The row itself does no numeric conversion.
        ''' </summary>
        Public Property CompC As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompCColumn), dtIVA_088.CompCColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompCColumn), value, dtIVA_088.CompCColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The indexer reads the row's default version. While an edit started with BeginEdit is
        ''' open, this getter therefore returns the proposed value, not the last committed one.
        ''' </summary>
        Public Property CompD As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompDColumn), dtIVA_088.CompDColumn.ColumnName)
            End Get
            Set(value As String)
                ' For the same reason, during an open edit the old value handed to SetField is the
                ' proposed value. It is not the original, committed value.
                SetField(Me(dtIVA_088.CompDColumn), value, dtIVA_088.CompDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each property touches exactly one column. Setting CompE changes no other property, so
        ''' the boxes of a row can be filled in any order.
        ''' </summary>
        Public Property CompE As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompEColumn), dtIVA_088.CompEColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompEColumn), value, dtIVA_088.CompEColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompF and the three CompF_S properties below are four separate columns. Filling the
        ''' sub-boxes does not fill CompF, and any total across them has to be computed and assigned
        ''' by the caller.
        ''' </summary>
        Public Property CompF As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompFColumn), dtIVA_088.CompFColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompFColumn), value, dtIVA_088.CompFColumn.ColumnName)
            End Set
        End Property
        Public Property CompF_S1 As String
            Get
                ' Like CompF, this getter reads only CompF_S1Column. It reads nothing from CompF
                ' or from the other suffixed boxes.
                Return GetFieldString(Me(dtIVA_088.CompF_S1Column), dtIVA_088.CompF_S1Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompF_S1Column), value, dtIVA_088.CompF_S1Column.ColumnName)
            End Set
        End Property
        Public Property CompF_S2 As String
            Get
                ' CompF_S2 is independent of CompF_S1. Copying one to the other means reading one
                ' property and assigning the other explicitly.
                Return GetFieldString(Me(dtIVA_088.CompF_S2Column), dtIVA_088.CompF_S2Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompF_S2Column), value, dtIVA_088.CompF_S2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The suffix number only selects a different column of the table. CompF_S6 is stored no
        ''' differently from CompF_S1 or CompF_S2.
        ''' </summary>
        Public Property CompF_S6 As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompF_S6Column), dtIVA_088.CompF_S6Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompF_S6Column), value, dtIVA_088.CompF_S6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column is reached through dtIVA_088 on each access. If that member is Nothing when
        ''' this getter runs, the call fails with a NullReferenceException before GetFieldString is
        ''' reached.
        ''' </summary>
        Public Property CompH As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompHColumn), dtIVA_088.CompHColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompHColumn), value, dtIVA_088.CompHColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The same column object feeds both the indexer and the name argument. Renaming the column
        ''' in the table definition therefore changes the name passed to the helpers with no edit
        ''' here.
        ''' </summary>
        Public Property CompJ As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompJColumn), dtIVA_088.CompJColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompJColumn), value, dtIVA_088.CompJColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because the indexer takes a DataColumn object and not a name string, a column belonging
        ''' to another table would be rejected by the row at runtime instead of reading an unrelated
        ''' cell.
        ''' </summary>
        Public Property CompK As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompKColumn), dtIVA_088.CompKColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompKColumn), value, dtIVA_088.CompKColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompVM and Comp_VM further down use different column properties of the table. They are
        ''' separate boxes, not aliases, so map each one on its own when loading or exporting.
        ''' </summary>
        Public Property CompVM As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompVMColumn), dtIVA_088.CompVMColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompVMColumn), value, dtIVA_088.CompVMColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompVN and Comp_VN further down use different column properties, the same way as CompVM
        ''' and Comp_VM. Keep the underscore when choosing which one to set.
        ''' </summary>
        Public Property CompVN As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompVNColumn), dtIVA_088.CompVNColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompVNColumn), value, dtIVA_088.CompVNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompL follows the same read and write pattern as CompA, with CompLColumn in all four
        ''' places.
        ''' </summary>
        Public Property CompL As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompLColumn), dtIVA_088.CompLColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompLColumn), value, dtIVA_088.CompLColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompO has no relation to the other properties; reading or writing it touches only
        ''' CompOColumn.
        ''' </summary>
        Public Property CompO As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompOColumn), dtIVA_088.CompOColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompOColumn), value, dtIVA_088.CompOColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompS uses only CompSColumn. A value assigned here is read back through the same column
        ''' by the getter.
        ''' </summary>
        Public Property CompS As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompSColumn), dtIVA_088.CompSColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompSColumn), value, dtIVA_088.CompSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompV is its own column. The V prefix it shares with CompVM, CompVN, CompVG and the
        ''' Comp_V properties does not group them in storage.
        ''' </summary>
        Public Property CompV As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompVColumn), dtIVA_088.CompVColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompVColumn), value, dtIVA_088.CompVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompW maps to CompWColumn alone, in both the getter and the setter.
        ''' </summary>
        Public Property CompW As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompWColumn), dtIVA_088.CompWColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompWColumn), value, dtIVA_088.CompWColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The doubled name CompComp is one more column, CompCompColumn. Its getter reads that cell
        ''' only and computes nothing from the other Comp properties.
        ''' </summary>
        Public Property CompComp As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompCompColumn), dtIVA_088.CompCompColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompCompColumn), value, dtIVA_088.CompCompColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompT keeps the common shape; changing its column means editing all four CompTColumn
        ''' references together.
        ''' </summary>
        Public Property CompT As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompTColumn), dtIVA_088.CompTColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompTColumn), value, dtIVA_088.CompTColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompVG and Comp_VG further down use different column properties as well. Confusing the
        ''' two would put a value in the wrong box without any error.
        ''' </summary>
        Public Property CompVG As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompVGColumn), dtIVA_088.CompVGColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompVGColumn), value, dtIVA_088.CompVGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompP is the last property without an underscore. The properties after it all use the
        ''' Comp_V prefix.
        ''' </summary>
        Public Property CompP As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompPColumn), dtIVA_088.CompPColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.CompPColumn), value, dtIVA_088.CompPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Of the Comp_V properties, only VG, VM and VN also have a same-letter property without
        ''' the underscore, above. For Comp_VA and the others there is a single box per letter.
        ''' </summary>
        Public Property Comp_VA As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VAColumn), dtIVA_088.Comp_VAColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VAColumn), value, dtIVA_088.Comp_VAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_VC reads and writes only Comp_VCColumn. No property without an underscore shares
        ''' its letter.
        ''' </summary>
        Public Property Comp_VC As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VCColumn), dtIVA_088.Comp_VCColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VCColumn), value, dtIVA_088.Comp_VCColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_VD stands alone, like Comp_VC, and follows the same read and write path.
        ''' </summary>
        Public Property Comp_VD As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VDColumn), dtIVA_088.Comp_VDColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VDColumn), value, dtIVA_088.Comp_VDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_VE maps to Comp_VEColumn in both accessors.
        ''' </summary>
        Public Property Comp_VE As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VEColumn), dtIVA_088.Comp_VEColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VEColumn), value, dtIVA_088.Comp_VEColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_VF is independent of CompF and its suffixed boxes, despite the shared letter F.
        ''' </summary>
        Public Property Comp_VF As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VFColumn), dtIVA_088.Comp_VFColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VFColumn), value, dtIVA_088.Comp_VFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Setting Comp_VG leaves CompVG as it was, because each accessor names its own column
        ''' property.
        ''' </summary>
        Public Property Comp_VG As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VGColumn), dtIVA_088.Comp_VGColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VGColumn), value, dtIVA_088.Comp_VGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_VH follows the common shape with Comp_VHColumn.
        ''' </summary>
        Public Property Comp_VH As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VHColumn), dtIVA_088.Comp_VHColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VHColumn), value, dtIVA_088.Comp_VHColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_VJ maps to Comp_VJColumn; nothing else in the row reads it.
        ''' </summary>
        Public Property Comp_VJ As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VJColumn), dtIVA_088.Comp_VJColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VJColumn), value, dtIVA_088.Comp_VJColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_VK keeps the same getter and setter pattern with Comp_VKColumn.
        ''' </summary>
        Public Property Comp_VK As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VKColumn), dtIVA_088.Comp_VKColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VKColumn), value, dtIVA_088.Comp_VKColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Writing Comp_VN does not update CompVN, and reading it does not fall back to CompVN when
        ''' it is empty.
        ''' </summary>
        Public Property Comp_VN As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VNColumn), dtIVA_088.Comp_VNColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VNColumn), value, dtIVA_088.Comp_VNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Property order has no effect on storage. Each accessor finds its column through the
        ''' table's column property, not by position, so Comp_VL after Comp_VN is harmless.
        ''' Inserting or reordering properties does not shift any stored value.
        ''' </summary>
        Public Property Comp_VL As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VLColumn), dtIVA_088.Comp_VLColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VLColumn), value, dtIVA_088.Comp_VLColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_VM and CompVM can hold different values in the same row at the same time, since
        ''' they refer to different columns.
        ''' </summary>
        Public Property Comp_VM As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VMColumn), dtIVA_088.Comp_VMColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VMColumn), value, dtIVA_088.Comp_VMColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_VO maps to Comp_VOColumn in both accessors.
        ''' </summary>
        Public Property Comp_VO As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VOColumn), dtIVA_088.Comp_VOColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VOColumn), value, dtIVA_088.Comp_VOColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_VR closes the class. A property added after it compiles only if dtIVA_088 exposes
        ''' the matching column property, because the accessors refer to nothing else.
        ''' </summary>
        Public Property Comp_VR As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VRColumn), dtIVA_088.Comp_VRColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.Comp_VRColumn), value, dtIVA_088.Comp_VRColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
