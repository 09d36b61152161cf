' Stand-in for the program's hidden string stores (AppInfo.AppPaths, Localization.StringTable):
' every member returns an empty string. The stores' contents are not part of this source.
Namespace AppInfo
    Friend NotInheritable Class AppPaths
        Friend Shared Function a() As String
            Return ""
        End Function
        Friend Shared Function c() As String
            Return ""
        End Function
        Friend Shared Function dj() As String
            Return ""
        End Function
        Friend Shared Function FA() As String
            Return ""
        End Function
        Friend Shared Function Fb() As String
            Return ""
        End Function
        Friend Shared Function Fc() As String
            Return ""
        End Function
        Friend Shared Function Fd() As String
            Return ""
        End Function
        Friend Shared Function FF() As String
            Return ""
        End Function
        Friend Shared Function FG() As String
            Return ""
        End Function
        Friend Shared Function FH() As String
            Return ""
        End Function
        Friend Shared Function FI() As String
            Return ""
        End Function
        Friend Shared Function FJ() As String
            Return ""
        End Function
        Friend Shared Function fK() As String
            Return ""
        End Function
        Friend Shared Function fm() As String
            Return ""
        End Function
        Friend Shared Function fn() As String
            Return ""
        End Function
        Friend Shared Function FO() As String
            Return ""
        End Function
        Friend Shared Function FP() As String
            Return ""
        End Function
        Friend Shared Function fQ() As String
            Return ""
        End Function
        Friend Shared Function Fr() As String
            Return ""
        End Function
        Friend Shared Function FS() As String
            Return ""
        End Function
        Friend Shared Function FT() As String
            Return ""
        End Function
        Friend Shared Function FU() As String
            Return ""
        End Function
        Friend Shared Function FV() As String
            Return ""
        End Function
        Friend Shared Function fW() As String
            Return ""
        End Function
        Friend Shared Function Fx() As String
            Return ""
        End Function
        Friend Shared Function Fy() As String
            Return ""
        End Function
        Friend Shared Function Fz() As String
            Return ""
        End Function
        Friend Shared Function g() As String
            Return ""
        End Function
        Friend Shared Function GA() As String
            Return ""
        End Function
        Friend Shared Function GB() As String
            Return ""
        End Function
        Friend Shared Function GC() As String
            Return ""
        End Function
        Friend Shared Function GD() As String
            Return ""
        End Function
        Friend Shared Function GF() As String
            Return ""
        End Function
        Friend Shared Function GG() As String
            Return ""
        End Function
        Friend Shared Function Gj() As String
            Return ""
        End Function
        Friend Shared Function go() As String
            Return ""
        End Function
        Friend Shared Function gP() As String
            Return ""
        End Function
        Friend Shared Function gQ() As String
            Return ""
        End Function
        Friend Shared Function gR() As String
            Return ""
        End Function
        Friend Shared Function gS() As String
            Return ""
        End Function
        Friend Shared Function gT() As String
            Return ""
        End Function
        Friend Shared Function gU() As String
            Return ""
        End Function
        Friend Shared Function gV() As String
            Return ""
        End Function
        Friend Shared Function gW() As String
            Return ""
        End Function
        Friend Shared Function gX() As String
            Return ""
        End Function
        Friend Shared Function gY() As String
            Return ""
        End Function
        Friend Shared Function gZ() As String
            Return ""
        End Function
        Friend Shared Function HA() As String
            Return ""
        End Function
        Friend Shared Function HB() As String
            Return ""
        End Function
        Friend Shared Function HC() As String
            Return ""
        End Function
        Friend Shared Function HD() As String
            Return ""
        End Function
        Friend Shared Function HE() As String
            Return ""
        End Function
        Friend Shared Function HF() As String
            Return ""
        End Function
        Friend Shared Function HG() As String
            Return ""
        End Function
        Friend Shared Function HH() As String
            Return ""
        End Function
        Friend Shared Function HI() As String
            Return ""
        End Function
        Friend Shared Function HJ() As String
            Return ""
        End Function
        Friend Shared Function HK() As String
            Return ""
        End Function
        Friend Shared Function HL() As String
            Return ""
        End Function
        Friend Shared Function HM() As String
            Return ""
        End Function
        Friend Shared Function HN() As String
            Return ""
        End Function
        Friend Shared Function HO() As String
            Return ""
        End Function
        Friend Shared Function HP() As String
            Return ""
        End Function
        Friend Shared Function HQ() As String
            Return ""
        End Function
        Friend Shared Function HR() As String
            Return ""
        End Function
        Friend Shared Function HS() As String
            Return ""
        End Function
        Friend Shared Function HT() As String
            Return ""
        End Function
        Friend Shared Function HU() As String
            Return ""
        End Function
        Friend Shared Function HV() As String
            Return ""
        End Function
        Friend Shared Function HW() As String
            Return ""
        End Function
        Friend Shared Function HX() As String
            Return ""
        End Function
        Friend Shared Function HY() As String
            Return ""
        End Function
        Friend Shared Function HZ() As String
            Return ""
        End Function
        Friend Shared Function O() As String
            Return ""
        End Function
    End Class
End Namespace

Namespace Localization
    Friend NotInheritable Class StringTable
        Friend Shared Function j() As String
            Return ""
        End Function
    End Class
End Namespace
