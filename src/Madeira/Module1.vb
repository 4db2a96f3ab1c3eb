''' <summary>
''' Holds Friend state that any file in the assembly can read or write; each array declared without
''' bounds must be sized with ReDim before its elements are used.
''' </summary>
Module Module1
    Friend N, B, i, j, z, k, m As Integer
    Friend X() As Double
    Friend Y() As Double
    Friend F() As Double
    Friend R() As Boolean
    Friend Conect(,) As Integer
    ''' <summary>
    ''' Df is the only scalar here; every other name has parentheses and is an unsized array.
    ''' </summary>
    Friend bw(), h(), A(), Afu(), Ali(), Lx(), Ly(), L(), Df, seno(), cosseno() As Double
    Friend D(,) As Integer
    Friend q(,), MRL(,), qi(), RIG(,), RIG01(,) As Double
    ''' <summary>
    ''' desloc is the only array on this line.
    ''' </summary>
    Friend MAX, TEMP, desloc(), s As Double
    Friend FAB(), Tensao(), Imin(), rmin(), lambda(), Anec() As Double
    Friend ea(), ei(), e1(), FE(), Msd(), TMsd() As Double
    Friend maior, fc0k, ft0k, Ec0m, Ec0ef, fv0k, mbasm, map, Kmod, Kmod1, Kmod2, Kmod3, fc90k, fe0k, fe90k As Double
    Friend nome As String
    Friend ft0d, fc0d, fluencia, beta(), ec(), interacao() As Double
    Friend linhano As Integer = 1
    Friend linhabarra As Integer = 1
    Friend nf As Integer = 1
    ''' <summary>
    ''' An upper bound of 4 gives five elements, indices 0 through 4.
    ''' </summary>
    Friend MDL(4) As Double
End Module
