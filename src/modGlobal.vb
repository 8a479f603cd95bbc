''' <summary>
''' Globals shared by the forms: the minimum outer size of frmMDIeviSazek, the zero constants and
''' the application language.
''' </summary>
Module modGlobal
    ' Minimalni vnejsi rozmery frmMDIeviSazek (tytez jako jeho MinimumSize z frmMDIparent)
    Public Const giMinWidthForm As Integer = frmMDIparent.inFrmMDIeviSazekMinSizeWidth
    Public Const giMinHeightForm As Integer = frmMDIparent.inFrmMDIeviSazekMinSizeHeight

    Public Const reNUL0 As Single = 0
    Public Const shNUL0 As Short = 0

    ''' <summary>
    ''' Language of the application; the values are those of modRegis.enJazyk, which enJazykAkt holds.
    ''' </summary>
    Public Enum JazykAppl
        German = enJazyk.enJazykDE
        Czech = enJazyk.enJazykCZ
    End Enum
End Module
