Namespace My.Resources

    '''<summary>
    '''The pictures of the elements, read from Resources.resx.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TabelaPeriodica.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Ag() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ag"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Al() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Al"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Am() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Am"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ar() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ar"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Au() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Au"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ba() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ba"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Be() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Be"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bi() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bi"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Br() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Br"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ca() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ca"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cd() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cd"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ce() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ce"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cl() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cl"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cm() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cm"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Co() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Co"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cr() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cr"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dy() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Dy"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Er() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Er"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Eu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Eu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fe() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fe"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ga() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ga"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Gd() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Gd"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ge() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ge"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("H"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property He() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("He"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hf() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Hf"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hg() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Hg"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ho() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ho"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("I"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ir() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ir"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property K() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("K"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kr() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Kr"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property La() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("La"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Li() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Li"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Lu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mg() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mg"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mn() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mn"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("N"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ND1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ND1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Na() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Na"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Nb() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Nb"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Nd() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Nd"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ne() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ne"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ni() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ni"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Np() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Np"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property O() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("O"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Os() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Os"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property P() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("P"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pb() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pb"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pd() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pd"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pr() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pr"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pt() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pt"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Rb() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Rb"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Re() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Re"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Rh() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Rh"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ru() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ru"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sb() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sb"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sc() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sc"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Se() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Se"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Si() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Si"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sm() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sm"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sn() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sn"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sr() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sr"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ta() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ta"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tb() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tb"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tc() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tc"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Te() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Te"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ti() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ti"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tl() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tl"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tm() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tm"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property U() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("U"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property V() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("V"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("W"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Xe() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Xe"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Y() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Y"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Yb() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Yb"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Zn() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Zn"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Zr() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Zr"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _As() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("As"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _In() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("In"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
