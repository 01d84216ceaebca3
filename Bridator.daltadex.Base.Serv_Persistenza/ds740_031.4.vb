Partial Public Class ds740_031
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_031Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' EC16_EccResidua is declared here in the same partial row class as the other EC16
        ''' amounts, so the row does carry an EccResidua pair for EC16. Long here and Int64 in the
        ''' other declarations are the same 64-bit type, so callers cannot tell the two groups of
        ''' accessors apart. The empty parentheses mark a property with no parameters, and that is
        ''' what lets the flagged overload below share the name.
        ''' </summary>
        Public Property EC16_EccResidua() As Long
            Get
                ' This getter does no DBNull or range check of its own. The raw cell value, the
                ' column and its name all go straight to GetFieldlong, so any handling of an empty
                ' cell happens there.
                Return Me.GetFieldlong(Me(Me.dt740_031.EC16_EccResiduaColumn), Me.dt740_031.EC16_EccResiduaColumn.ColumnName, False)
            End Get
            Set
                ' SetField gets the current cell value, the new value and the column name. Writes
                ' go through the base helper rather than assigning the cell directly, so any check
                ' or change tracking it applies covers every amount in this row alike.
                Me.SetField(Me(Me.dt740_031.EC16_EccResiduaColumn), value, Me.dt740_031.EC16_EccResiduaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload is read-only. It passes bolNegative to GetFieldlong unchanged, while the
        ''' parameterless getter always passes False. No setter takes the flag, so the flag can
        ''' change only what is read, never what is stored. The same pairing repeats for every Long
        ''' amount in this row.
        ''' </summary>
        Public ReadOnly Property EC16_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                ' Calling EC16_EccResidua(False) makes the same GetFieldlong call as the
                ' parameterless getter, so both return the same result for the same cell. Only
                ' passing True can make them differ, and any difference comes from how
                ' GetFieldlong treats that flag.
                Return Me.GetFieldlong(Me(Me.dt740_031.EC16_EccResiduaColumn), Me.dt740_031.EC16_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each EC amount has a read-write property that reads with the flag set to False and a
        ''' read-only overload that takes the flag. Adding a new amount column needs both, with the
        ''' same column object in the getter, the setter and the name argument.
        ''' </summary>
        Public Property EC17_EccPreg() As Long
            Get
                ' Me(column) indexes the row by the column object itself, not by name or ordinal.
                ' The ColumnName passed next is a separate argument and plays no part in finding
                ' the cell.
                Return Me.GetFieldlong(Me(Me.dt740_031.EC17_EccPregColumn), Me.dt740_031.EC17_EccPregColumn.ColumnName, False)
            End Get
            Set
                ' The Set block declares no parameter list, so Visual Basic supplies the implicit
                ' value parameter typed as Long, the property type. Arguments are evaluated before
                ' the call, so Me(...) yields the cell's current contents and SetField receives
                ' the old contents and the new value together.
                Me.SetField(Me(Me.dt740_031.EC17_EccPregColumn), value, Me.dt740_031.EC17_EccPregColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic binds to this overload only when a Boolean argument is written, as in
        ''' row.EC17_EccPreg(True). Both row.EC17_EccPreg and row.EC17_EccPreg() resolve to the
        ''' read-write form above.
        ''' </summary>
        Public ReadOnly Property EC17_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is the only thing this overload adds. It reads the same cell and passes
                ' the same column name as the getter above, so both forms look at one stored
                ' value.
                Return Me.GetFieldlong(Me(Me.dt740_031.EC17_EccPregColumn), Me.dt740_031.EC17_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' EC17 carries the same five amounts as EC13 to EC15, in the order EccPreg, Dec, ValCiv,
        ''' ValFis, EccResidua, and EC18 below repeats them one to one.
        ''' </summary>
        Public Property EC17_Dec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC17_DecColumn), Me.dt740_031.EC17_DecColumn.ColumnName, False)
            End Get
            Set
                ' The Long value reaches SetField with no narrowing. A figure such as
                ' 9,000,000,000 fits here but would not fit the Integer Sys_ fields at the end of
                ' the class, whose upper bound is 2,147,483,647.
                Me.SetField(Me(Me.dt740_031.EC17_DecColumn), value, Me.dt740_031.EC17_DecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC17_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC17_DecColumn), Me.dt740_031.EC17_DecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ValCiv and ValFis appear as a pair in every EC block from EC12 to EC18 in this row
        ''' class, and each uses its own column object. When one accessor is copied to make the
        ''' other, every column reference in the getter, the setter and the flagged overload must be
        ''' switched to the new column.
        ''' </summary>
        Public Property EC17_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC17_ValCivColumn), Me.dt740_031.EC17_ValCivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC17_ValCivColumn), value, Me.dt740_031.EC17_ValCivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC17_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC17_ValCivColumn), Me.dt740_031.EC17_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC17_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC17_ValFisColumn), Me.dt740_031.EC17_ValFisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC17_ValFisColumn), value, Me.dt740_031.EC17_ValFisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC17_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC17_ValFisColumn), Me.dt740_031.EC17_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' EC17_EccResidua reads and writes its own column object, separate from the EC16 one at
        ''' the top. Nothing in these accessors links EccResidua values between blocks or totals
        ''' them.
        ''' </summary>
        Public Property EC17_EccResidua() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC17_EccResiduaColumn), Me.dt740_031.EC17_EccResiduaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC17_EccResiduaColumn), value, Me.dt740_031.EC17_EccResiduaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC17_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC17_EccResiduaColumn), Me.dt740_031.EC17_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' EC18 repeats the EC17 amounts one to one, each on an EC18 column object. An accessor
        ''' copied from EC17 needs every column reference in it changed, or it will read or write
        ''' the EC17 cell while reporting an EC18 name, or the reverse.
        ''' </summary>
        Public Property EC18_EccPreg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC18_EccPregColumn), Me.dt740_031.EC18_EccPregColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC18_EccPregColumn), value, Me.dt740_031.EC18_EccPregColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC18_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC18_EccPregColumn), Me.dt740_031.EC18_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC18_Dec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC18_DecColumn), Me.dt740_031.EC18_DecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC18_DecColumn), value, Me.dt740_031.EC18_DecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC18_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC18_DecColumn), Me.dt740_031.EC18_DecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC18_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC18_ValCivColumn), Me.dt740_031.EC18_ValCivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC18_ValCivColumn), value, Me.dt740_031.EC18_ValCivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC18_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC18_ValCivColumn), Me.dt740_031.EC18_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC18_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC18_ValFisColumn), Me.dt740_031.EC18_ValFisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC18_ValFisColumn), value, Me.dt740_031.EC18_ValFisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC18_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC18_ValFisColumn), Me.dt740_031.EC18_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC18_EccResidua() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC18_EccResiduaColumn), Me.dt740_031.EC18_EccResiduaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC18_EccResiduaColumn), value, Me.dt740_031.EC18_EccResiduaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC18_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload closes the run of five-amount blocks. The accessors that follow
                ' are the _Man, _Bar and Sys_ fields.
                Return Me.GetFieldlong(Me(Me.dt740_031.EC18_EccResiduaColumn), Me.dt740_031.EC18_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The _Man amounts follow the same two-accessor pattern. Mixing up the column object and
        ''' the ColumnName passed alongside it would read one cell while reporting another column's
        ''' name.
        ''' </summary>
        Public Property EC8_Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC8_ManColumn), Me.dt740_031.EC8_ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC8_ManColumn), value, Me.dt740_031.EC8_ManColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The _Man run covers EC8 to EC11 and EC13 to EC17. It skips EC12 and has no EC18 entry,
        ''' so code that steps through block numbers to reach these properties must leave out 12 and
        ''' 18.
        ''' </summary>
        Public ReadOnly Property EC8_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC8_ManColumn), Me.dt740_031.EC8_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC9_Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC9_ManColumn), Me.dt740_031.EC9_ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC9_ManColumn), value, Me.dt740_031.EC9_ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC9_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC9_ManColumn), Me.dt740_031.EC9_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC10_Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC10_ManColumn), Me.dt740_031.EC10_ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC10_ManColumn), value, Me.dt740_031.EC10_ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC10_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC10_ManColumn), Me.dt740_031.EC10_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC11_Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC11_ManColumn), Me.dt740_031.EC11_ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC11_ManColumn), value, Me.dt740_031.EC11_ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC11_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC11_ManColumn), Me.dt740_031.EC11_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' After EC11 the _Man run resumes at EC13. EC13_Man uses its own column, apart from the
        ''' five EC13 amounts declared with the other EC blocks.
        ''' </summary>
        Public Property EC13_Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC13_ManColumn), Me.dt740_031.EC13_ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC13_ManColumn), value, Me.dt740_031.EC13_ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC13_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC13_ManColumn), Me.dt740_031.EC13_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC14_Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC14_ManColumn), Me.dt740_031.EC14_ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC14_ManColumn), value, Me.dt740_031.EC14_ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC14_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC14_ManColumn), Me.dt740_031.EC14_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC15_Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC15_ManColumn), Me.dt740_031.EC15_ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC15_ManColumn), value, Me.dt740_031.EC15_ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC15_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC15_ManColumn), Me.dt740_031.EC15_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC16_Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC16_ManColumn), Me.dt740_031.EC16_ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC16_ManColumn), value, Me.dt740_031.EC16_ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC16_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC16_ManColumn), Me.dt740_031.EC16_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC17_Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC17_ManColumn), Me.dt740_031.EC17_ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC17_ManColumn), value, Me.dt740_031.EC17_ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC17_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC17_ManColumn), Me.dt740_031.EC17_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC1_Bar() As String
            Get
                ' The _Bar fields switch to GetFieldString, which receives only the cell and the
                ' column name. There is therefore no bolNegative overload and no read-only
                ' companion, and each _Bar is a single read-write String property. The run covers
                ' EC1 to EC6, EC8 to EC11 and EC13 to EC17, skipping EC7, EC12 and EC18.
                Return Me.GetFieldString(Me(Me.dt740_031.EC1_BarColumn), Me.dt740_031.EC1_BarColumn.ColumnName)
            End Get
            Set
                ' The String value passes straight to SetField with no check here, so what
                ' SetField does with Nothing decides what a cleared _Bar field holds.
                Me.SetField(Me(Me.dt740_031.EC1_BarColumn), value, Me.dt740_031.EC1_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC2_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC2_BarColumn), Me.dt740_031.EC2_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC2_BarColumn), value, Me.dt740_031.EC2_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC3_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC3_BarColumn), Me.dt740_031.EC3_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC3_BarColumn), value, Me.dt740_031.EC3_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC4_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC4_BarColumn), Me.dt740_031.EC4_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC4_BarColumn), value, Me.dt740_031.EC4_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC5_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC5_BarColumn), Me.dt740_031.EC5_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC5_BarColumn), value, Me.dt740_031.EC5_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC6_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC6_BarColumn), Me.dt740_031.EC6_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC6_BarColumn), value, Me.dt740_031.EC6_BarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The _Bar list jumps from EC6 to EC8, so no EC7_Bar is declared among these accessors.
        ''' </summary>
        Public Property EC8_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC8_BarColumn), Me.dt740_031.EC8_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC8_BarColumn), value, Me.dt740_031.EC8_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC9_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC9_BarColumn), Me.dt740_031.EC9_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC9_BarColumn), value, Me.dt740_031.EC9_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC10_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC10_BarColumn), Me.dt740_031.EC10_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC10_BarColumn), value, Me.dt740_031.EC10_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC11_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC11_BarColumn), Me.dt740_031.EC11_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC11_BarColumn), value, Me.dt740_031.EC11_BarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' After EC11 the _Bar list resumes at EC13, mirroring the gap at EC12 in the _Man run.
        ''' </summary>
        Public Property EC13_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC13_BarColumn), Me.dt740_031.EC13_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC13_BarColumn), value, Me.dt740_031.EC13_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC14_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC14_BarColumn), Me.dt740_031.EC14_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC14_BarColumn), value, Me.dt740_031.EC14_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC15_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC15_BarColumn), Me.dt740_031.EC15_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC15_BarColumn), value, Me.dt740_031.EC15_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC16_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC16_BarColumn), Me.dt740_031.EC16_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC16_BarColumn), value, Me.dt740_031.EC16_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC17_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_031.EC17_BarColumn), Me.dt740_031.EC17_BarColumn.ColumnName)
            End Get
            Set
                ' EC17_Bar is the last _Bar property. Neither the _Bar list nor the _Man run has
                ' an EC18 entry, although EC18 has all five amounts.
                Me.SetField(Me(Me.dt740_031.EC17_BarColumn), value, Me.dt740_031.EC17_BarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ForzaQuadro is read with GetFieldString, which takes no sign flag. This field has no
        ''' bolNegative overload, unlike the amounts above.
        ''' </summary>
        Public Property ForzaQuadro() As String
            Get
                ' The getter and setter take the cell and its name from one column object, as the
                ' _Bar fields do, so a renamed column cannot leave the two out of step.
                Return Me.GetFieldString(Me(Me.dt740_031.ForzaQuadroColumn), Me.dt740_031.ForzaQuadroColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.ForzaQuadroColumn), value, Me.dt740_031.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_NumArc is kept as a String while Sys_Identity and Sys_NumDic are Integer. Changing
        ''' any of these types changes the helper used to read it and every caller that compares or
        ''' assigns it.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                ' Because Sys_NumArc is a String, comparisons on it are textual. Under ordinal
                ' comparison "10" sorts before "9", since the character 1 precedes 9, whereas the
                ' Integer Sys_ fields compare numerically.
                Return Me.GetFieldString(Me(Me.dt740_031.Sys_NumArcColumn), Me.dt740_031.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.Sys_NumArcColumn), value, Me.dt740_031.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_Identity and Sys_NumDic are Integer and go through GetFieldInt, which has no sign
        ''' flag. They hold values only from -2,147,483,648 to 2,147,483,647, unlike the 64-bit Long
        ''' amounts.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' GetFieldInt receives the same cell-plus-name arguments as the other helpers but
                ' returns Integer. A figure such as 3,000,000,000 fits the Long amounts yet lies
                ' outside what this getter can return.
                Return Me.GetFieldInt(Me(Me.dt740_031.Sys_IdentityColumn), Me.dt740_031.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                ' The implicit value parameter here is Integer, so SetField receives an Integer
                ' argument. A Long such as 3,000,000,000 converted with CInt before assignment
                ' throws OverflowException before SetField is reached.
                Me.SetField(Me(Me.dt740_031.Sys_IdentityColumn), value, Me.dt740_031.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                ' Sys_NumDic repeats the Sys_Identity pattern exactly, and the two differ only in
                ' the column object used for the cell and the name.
                Return Me.GetFieldInt(Me(Me.dt740_031.Sys_NumDicColumn), Me.dt740_031.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.Sys_NumDicColumn), value, Me.dt740_031.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
