Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_072Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount is exposed twice: this read-write property, whose getter always passes False
        ''' as the sign flag, and a read-only overload that passes the caller's bolNegative through.
        ''' With bolNegative False the overload returns exactly what this property returns, so the
        ''' two getters must stay identical apart from that flag.
        ''' </summary>
        Public Property AltriProvNoCompRedd() As Int64
            Get
                ' The item and the column name are both taken from the same column object; when
                ' adding a field by copying this pattern, change both, or the value and the name
                ' handed to the base row will disagree.
                Return MyBase.GetFieldlong(MyBase.Item(dtIMP_072.AltriProvNoCompReddColumn), dtIMP_072.AltriProvNoCompReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter takes no sign flag and stores the value as passed. A figure read
                ' through the bolNegative overload with True should not be written back here
                ' unchanged if that flag altered it.
                MyBase.SetField(MyBase.Item(dtIMP_072.AltriProvNoCompReddColumn), value, dtIMP_072.AltriProvNoCompReddColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic allows a property to be overloaded by its parameter list. This overload has
        ''' no setter, so all writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property AltriProvNoCompRedd(ByVal bolNegative As Boolean) As Int64
            Get
                ' MyBase.Item and MyBase.GetFieldlong always run the base class implementations.
                ' An Item or GetFieldlong redefined in this row class would be skipped here,
                ' unlike calls made through Me.
                Return MyBase.GetFieldlong(MyBase.Item(dtIMP_072.AltriProvNoCompReddColumn), dtIMP_072.AltriProvNoCompReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The first five amounts are Int64 and read with GetFieldlong; the base getter is chosen
        ''' to match the property's declared type.
        ''' </summary>
        Public Property DedForfImpCarb() As Int64
            Get
                ' Int64 stores whole amounts only. A Decimal 99.5 converted with CLng before
                ' assignment becomes 100, because halves round to the even neighbour. 98.5 would
                ' become 98.
                Return MyBase.GetFieldlong(MyBase.Item(dtIMP_072.DedForfImpCarbColumn), dtIMP_072.DedForfImpCarbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' An Integer literal, as in DedForfImpCarb = 300, widens to Int64 implicitly. Call
                ' sites need no cast unless the source is Decimal or Double.
                MyBase.SetField(MyBase.Item(dtIMP_072.DedForfImpCarbColumn), value, dtIMP_072.DedForfImpCarbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DedForfImpCarb(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passing a Boolean variable lets the caller choose the sign option at run time.
                ' Only the third argument differs from the parameterless getter; the cell and the
                ' column name are the same.
                Return MyBase.GetFieldlong(MyBase.Item(dtIMP_072.DedForfImpCarbColumn), dtIMP_072.DedForfImpCarbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ContrViadottoGenova() As Int64
            Get
                ' The name given to the helper is the column's ColumnName read at call time, not a
                ' literal. Renaming the column in the table definition therefore changes what
                ' reaches GetFieldlong, with no edit needed here.
                Return MyBase.GetFieldlong(MyBase.Item(dtIMP_072.ContrViadottoGenovaColumn), dtIMP_072.ContrViadottoGenovaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The property does not compare the new value with the current cell. Assigning the
                ' same value twice calls SetField twice, and whatever SetField does on a write
                ' runs both times.
                MyBase.SetField(MyBase.Item(dtIMP_072.ContrViadottoGenovaColumn), value, dtIMP_072.ContrViadottoGenovaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ContrViadottoGenova(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dtIMP_072.ContrViadottoGenovaColumn), dtIMP_072.ContrViadottoGenovaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ContrAltriCompNeg() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dtIMP_072.ContrAltriCompNegColumn), dtIMP_072.ContrAltriCompNegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dtIMP_072.ContrAltriCompNegColumn), value, dtIMP_072.ContrAltriCompNegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ContrAltriCompNeg(ByVal bolNegative As Boolean) As Int64
            Get
                ' Overload resolution picks this form only when an argument is supplied.
                ' ContrAltriCompNeg() with empty parentheses still binds to the read-write
                ' property.
                Return MyBase.GetFieldlong(MyBase.Item(dtIMP_072.ContrAltriCompNegColumn), dtIMP_072.ContrAltriCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltreRettFisc() As Int64
            Get
                ' AltreRettFisc is the last Int64 amount before the Decimal group. Moving a field
                ' into the other group means switching GetFieldlong to GetFieldDec in both getters
                ' as well as changing both declared types.
                Return MyBase.GetFieldlong(MyBase.Item(dtIMP_072.AltreRettFiscColumn), dtIMP_072.AltreRettFiscColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The write itself cannot lose precision. The only narrowing risk is in caller
                ' code that converts a Decimal or Double to Int64 before assigning.
                MyBase.SetField(MyBase.Item(dtIMP_072.AltreRettFiscColumn), value, dtIMP_072.AltreRettFiscColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltreRettFisc(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dtIMP_072.AltreRettFiscColumn), dtIMP_072.AltreRettFiscColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here on the amounts are Decimal and read with GetFieldDec instead of GetFieldlong.
        ''' The setter is the same SetField call for both types, with the value typed by the
        ''' property.
        ''' </summary>
        Public Property DivSocEstCont() As Decimal
            Get
                ' Decimal keeps fractional amounts exactly. 1234.56 read here stays 1234.56 unless
                ' GetFieldDec alters it, with none of the binary rounding a Double would show.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.DivSocEstContColumn), dtIMP_072.DivSocEstContColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' An Int64 such as 1500 widens implicitly to 1500D. A Double such as 0.1 needs
                ' CDec or implicit conversion and becomes 0.1D.
                MyBase.SetField(MyBase.Item(dtIMP_072.DivSocEstContColumn), value, dtIMP_072.DivSocEstContColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DivSocEstCont(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.DivSocEstContColumn), dtIMP_072.DivSocEstContColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TrasfAz() As Decimal
            Get
                ' Nothing is cached on the row object. A value changed through another reference
                ' to the same row is seen on the next read of TrasfAz.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.TrasfAzColumn), dtIMP_072.TrasfAzColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.TrasfAzColumn), value, dtIMP_072.TrasfAzColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TrasfAz(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.TrasfAzColumn), dtIMP_072.TrasfAzColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaleProspRol() As Decimal
            Get
                ' This accessor computes no total. It returns only what its own column holds, so
                ' keeping TotaleProspRol consistent with other amounts falls to whoever assigns
                ' it.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.TotaleProspRolColumn), dtIMP_072.TotaleProspRolColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.TotaleProspRolColumn), value, dtIMP_072.TotaleProspRolColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotaleProspRol(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.TotaleProspRolColumn), dtIMP_072.TotaleProspRolColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Rol() As Decimal
            Get
                ' Rol is also the prefix of RolDed and RolEcc. A search-and-replace on that prefix
                ' when copying a block would rewrite those names too, so edit the column
                ' references by hand.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.RolColumn), dtIMP_072.RolColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.RolColumn), value, dtIMP_072.RolColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Rol(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.RolColumn), dtIMP_072.RolColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RolDed() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.RolDedColumn), dtIMP_072.RolDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.RolDedColumn), value, dtIMP_072.RolDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RolDed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.RolDedColumn), dtIMP_072.RolDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccROL() As Decimal
            Get
                ' EccROL uses uppercase ROL in both the property and the column name. Because
                ' Visual Basic is case-insensitive, a property named EccRol could not be added
                ' alongside it.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.EccROLColumn), dtIMP_072.EccROLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.EccROLColumn), value, dtIMP_072.EccROLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccROL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.EccROLColumn), dtIMP_072.EccROLColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RolEcc() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.RolEccColumn), dtIMP_072.RolEccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.RolEccColumn), value, dtIMP_072.RolEccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RolEcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.RolEccColumn), dtIMP_072.RolEccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntPass() As Decimal
            Get
                ' Both IntPass getters go through MyBase.Item with IntPassColumn. A typo naming
                ' another existing column would compile and show only as a wrong number at run
                ' time.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.IntPassColumn), dtIMP_072.IntPassColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.IntPassColumn), value, dtIMP_072.IntPassColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IntPass(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.IntPassColumn), dtIMP_072.IntPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccIndedChiusura() As Decimal
            Get
                ' EccIndedChiusura and EccIndedCorr differ only after their shared prefix. Each
                ' block must keep its own column in all four places.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.EccIndedChiusuraColumn), dtIMP_072.EccIndedChiusuraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.EccIndedChiusuraColumn), value, dtIMP_072.EccIndedChiusuraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccIndedChiusura(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.EccIndedChiusuraColumn), dtIMP_072.EccIndedChiusuraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccIndedCorr() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.EccIndedCorrColumn), dtIMP_072.EccIndedCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.EccIndedCorrColumn), value, dtIMP_072.EccIndedCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccIndedCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.EccIndedCorrColumn), dtIMP_072.EccIndedCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntAttSucc() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.IntAttSuccColumn), dtIMP_072.IntAttSuccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.IntAttSuccColumn), value, dtIMP_072.IntAttSuccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IntAttSucc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.IntAttSuccColumn), dtIMP_072.IntAttSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccIres() As Decimal
            Get
                ' AccIres can carry cents. Adding it to an Int64 amount in caller arithmetic
                ' promotes the Int64 to Decimal, for example 100L + 0.5D gives 100.5D.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.AccIresColumn), dtIMP_072.AccIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.AccIresColumn), value, dtIMP_072.AccIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.AccIresColumn), dtIMP_072.AccIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This flag is the only Int16 field and the only one with no bolNegative overload.
        ''' GetFieldShort is called without a sign argument, so the flag is always returned as the
        ''' base row reads it, never negated.
        ''' </summary>
        Public Property FlagCreIres() As Int16
            Get
                ' Int16 ranges from -32,768 to 32,767. The result of GetFieldShort is returned as
                ' is, and nothing here limits the flag to particular codes.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_072.FlagCreIresColumn), dtIMP_072.FlagCreIresColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' CShort(70000) throws OverflowException in the caller, so SetField is never
                ' reached and the flag column keeps its previous value.
                MyBase.SetField(MyBase.Item(dtIMP_072.FlagCreIresColumn), value, dtIMP_072.FlagCreIresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CreIres follows the same pair pattern as the amounts above, even though it sits next to
        ''' FlagCreIres; the flag and the amount are separate columns and setting one never changes
        ''' the other here.
        ''' </summary>
        Public Property CreIres() As Decimal
            Get
                ' This getter does not consult FlagCreIres. It returns what GetFieldDec yields for
                ' the CreIres cell whatever the flag holds.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.CreIresColumn), dtIMP_072.CreIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.CreIresColumn), value, dtIMP_072.CreIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.CreIresColumn), dtIMP_072.CreIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreIresPrec() As Decimal
            Get
                ' CreIresPrec is a separate column from CreIres. Reading one never reads the
                ' other, so any comparison between them is left to the caller.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.CreIresPrecColumn), dtIMP_072.CreIresPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.CreIresPrecColumn), value, dtIMP_072.CreIresPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreIresPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.CreIresPrecColumn), dtIMP_072.CreIresPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RivIres() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.RivIresColumn), dtIMP_072.RivIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.RivIresColumn), value, dtIMP_072.RivIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RivIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.RivIresColumn), dtIMP_072.RivIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccRivIres() As Decimal
            Get
                ' A field added after EccRivIres needs a matching column property on dtIMP_072, or
                ' the reference fails to compile. The row class declares no storage of its own for
                ' amounts.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.EccRivIresColumn), dtIMP_072.EccRivIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(dtIMP_072.EccRivIresColumn), value, dtIMP_072.EccRivIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccRivIres(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Nothing in this overload writes to the row. Any effect of reading comes from
                ' GetFieldDec alone.
                Return MyBase.GetFieldDec(MyBase.Item(dtIMP_072.EccRivIresColumn), dtIMP_072.EccRivIresColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
