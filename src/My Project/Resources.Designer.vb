Namespace My.Resources

    ' The program's pictures and icon, read from Resources.resx. The original art is not here: every picture
    ' is the same blank placeholder (Resources/blank.png) and the icon ssq is blank (Resources/ssq.ico).
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("kssq.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property b1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b13"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b14() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b14"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b15() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b15"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b9"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property big() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("big"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d01() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d01"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d02() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d02"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d03() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d03"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d04() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d04"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d05() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d05"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d06() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d06"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d07() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d07"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d08() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d08"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d09() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d09"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d13"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d14() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d14"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d15() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d15"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d17() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d17"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d18() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d18"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d19() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d19"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d20"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d21() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d21"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d22() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d22"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d23() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d23"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d25() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d25"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d27() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d27"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d28() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d28"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d29() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d29"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d30() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d30"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d31() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d31"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d33() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d33"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis9"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred01() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred01"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred02() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred02"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred03() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred03"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred04() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred04"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred05() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred05"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred06() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred06"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred07() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred07"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred08() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred08"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred09() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred09"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred13"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred14() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred14"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred15() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred15"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred17() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred17"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred18() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred18"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred19() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred19"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred20"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred21() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred21"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred22() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred22"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred23() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred23"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred25() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred25"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred27() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred27"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred28() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred28"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred29() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred29"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred30() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred30"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred31() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred31"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disred33() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred33"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property he() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("he"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ji() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ji"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k100() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k100"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property K101() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("K101"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k13"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k14() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k14"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k15() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k15"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k17() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k17"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k18() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k18"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k19() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k19"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k20"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k21() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k21"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k22() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k22"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k23() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k23"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k25() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k25"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k27() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k27"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k28() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k28"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k29() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k29"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k30() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k30"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k31() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k31"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k33() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k33"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k34() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k34"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k35() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k35"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k36() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k36"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k37() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k37"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k38() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k38"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k39() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k39"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k40"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k41() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k41"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k42() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k42"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k43() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k43"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k44() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k44"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k45() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k45"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k46() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k46"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k47() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k47"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k48"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k49() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k49"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k50() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k50"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k51() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k51"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k52() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k52"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k53() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k53"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k54() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k54"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k55() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k55"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k56() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k56"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k57() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k57"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k58() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k58"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k59() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k59"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k60() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k60"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k61() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k61"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k62() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k62"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k63() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k63"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k64"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k65() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k65"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k66() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k66"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k67() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k67"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k68() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k68"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k69() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k69"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k70() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k70"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k71() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k71"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k72() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k72"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k73() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k73"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k74() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k74"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k75() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k75"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k76() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k76"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k77() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k77"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k78() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k78"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k79() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k79"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k80() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k80"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k81() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k81"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k82() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k82"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k83() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k83"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k84() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k84"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k85() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k85"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k86() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k86"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k87() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k87"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k88() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k88"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k89() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k89"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k9"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property K90() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("K90"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k91() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k91"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k92() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k92"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k93() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k93"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k94() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k94"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k95() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k95"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k96() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k96"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k97() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k97"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k98() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k98"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k99() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k99"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property que() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("que"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r01() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r01"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r02() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r02"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r03() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r03"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r04() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r04"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r05() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r05"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r06() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r06"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r07() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r07"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r08() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r08"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r09() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r09"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r13"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r14() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r14"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r15() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r15"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r17() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r17"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r18() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r18"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r19() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r19"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r20"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r21() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r21"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r22() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r22"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r23() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r23"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r25() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r25"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r27() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r27"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r28() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r28"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r29() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r29"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r30() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r30"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r31() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r31"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r33() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("r33"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rou() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rou"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("small"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ssq() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("ssq"), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property tl_ward() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tl_ward"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property toolbk() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("toolbk"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property windowsbk() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("windowsbk"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib01() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib01"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib02() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib02"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib03() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib03"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib04() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib04"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib05() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib05"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib06() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib06"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib07() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib07"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib08() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib08"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib09() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib09"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib13"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib14() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib14"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib15() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib15"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushib16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushib16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushir0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushir0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushir1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushir1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zushir2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zushir2"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
