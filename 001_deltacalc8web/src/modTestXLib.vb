' Binds managed names to functions exported by the native library dampf64.dll, so the rest of the
' program can call them like ordinary module functions. Every declaration passes one or two
' Doubles by value and returns a single Double, so no strings, arrays or references are marshaled.
' The library and each entry point are looked up when that function is first called, not at
' startup. A missing DLL or a missing export therefore shows up as an exception at the first call
' site. The module holds no fields and no shared state of its own.
Option Explicit On

''' <summary>
''' Because this is a Module, its declarations need no instance and can be called unqualified from
''' elsewhere in the project, for example Tsat_p(x).
''' </summary>
Module modTestXLib

    Declare Function Tsat_p Lib "dampf64.dll" Alias "Tsat_p@8" _
        (ByVal p As Double) As Double

    ''' <summary>
    ''' This and psat_s are the only single-argument declarations keyed on s; the others take p or
    ''' T.
    ''' </summary>
    Declare Function Tsat_s Lib "dampf64.dll" Alias "Tsat_s@8" _
        (ByVal s As Double) As Double

    ''' <summary>
    ''' Both arguments are Doubles, so passing them in the wrong order still compiles and silently
    ''' yields a different result. Here p comes first and h second, while T_hs below takes h first.
    ''' </summary>
    Declare Function T_ph Lib "dampf64.dll" Alias "T_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double

    Declare Function T_ps Lib "dampf64.dll" Alias "T_ps@16" _
        (ByVal p As Double, ByVal s As Double) As Double

    Declare Function T_hs Lib "dampf64.dll" Alias "T_hs@16" _
        (ByVal h As Double, ByVal s As Double) As Double

    Declare Function psat_T Lib "dampf64.dll" Alias "psat_T@8" _
        (ByVal T As Double) As Double
    Declare Function psat_s Lib "dampf64.dll" Alias "psat_s@8" _
        (ByVal s As Double) As Double
    ''' <summary>
    ''' Like T_hs and tc_hs, this takes h first and s second, so the argument order differs from the
    ''' p-first functions around it.
    ''' </summary>
    Declare Function p_hs Lib "dampf64.dll" Alias "p_hs@16" _
        (ByVal h As Double, ByVal s As Double) As Double

    Declare Function p_hrho Lib "dampf64.dll" Alias "p_hrho@16" _
        (ByVal h As Double, ByVal rho As Double) As Double

    ''' <summary>
    ''' Most properties from here on come in groups: one-argument forms ending in _p or _T, then
    ''' two-argument forms. In every declaration, the letters after the underscore name the
    ''' parameters in the order they are passed, e.g. h_pT(p, T) and v_ph(p, h).
    ''' </summary>
    Declare Function hV_p Lib "dampf64.dll" Alias "hV_p@8" _
        (ByVal p As Double) As Double

    Declare Function hL_p Lib "dampf64.dll" Alias "hL_p@8" _
        (ByVal p As Double) As Double

    Declare Function hV_T Lib "dampf64.dll" Alias "hV_T@8" _
        (ByVal T As Double) As Double

    Declare Function hL_T Lib "dampf64.dll" Alias "hL_T@8" _
        (ByVal T As Double) As Double

    Declare Function h_pT Lib "dampf64.dll" Alias "h_pT@16" _
        (ByVal p As Double, ByVal T As Double) As Double

    Declare Function h_ps Lib "dampf64.dll" Alias "h_ps@16" _
        (ByVal p As Double, ByVal s As Double) As Double

    ''' <summary>
    ''' Here x is the second argument, as it is in h_Tx below. It is a plain Double, so nothing in
    ''' the declaration restricts its range before the native call.
    ''' </summary>
    Declare Function h_px Lib "dampf64.dll" Alias "h_px@16" _
        (ByVal p As Double, ByVal x As Double) As Double

    Declare Function h_Tx Lib "dampf64.dll" Alias "h_Tx@16" _
        (ByVal T As Double, ByVal x As Double) As Double

    Declare Function h_prho Lib "dampf64.dll" Alias "h_prho@16" _
        (ByVal p As Double, ByVal rho As Double) As Double

    Declare Function vV_p Lib "dampf64.dll" Alias "vV_p@8" _
        (ByVal p As Double) As Double

    Declare Function vL_p Lib "dampf64.dll" Alias "vL_p@8" _
        (ByVal p As Double) As Double

    Declare Function vV_T Lib "dampf64.dll" Alias "vV_T@8" _
        (ByVal T As Double) As Double

    Declare Function vL_T Lib "dampf64.dll" Alias "vL_T@8" _
        (ByVal T As Double) As Double

    Declare Function v_pT Lib "dampf64.dll" Alias "v_pT@16" _
        (ByVal p As Double, ByVal T As Double) As Double

    Declare Function v_ph Lib "dampf64.dll" Alias "v_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double

    Declare Function v_ps Lib "dampf64.dll" Alias "v_ps@16" _
        (ByVal p As Double, ByVal s As Double) As Double

    Declare Function rhoV_p Lib "dampf64.dll" Alias "rhoV_p@8" _
        (ByVal p As Double) As Double

    Declare Function rhoL_p Lib "dampf64.dll" Alias "rhoL_p@8" _
        (ByVal p As Double) As Double

    Declare Function rhoL_T Lib "dampf64.dll" Alias "rhoL_T@8" _
        (ByVal T As Double) As Double

    Declare Function rhoV_T Lib "dampf64.dll" Alias "rhoV_T@8" _
        (ByVal T As Double) As Double

    Declare Function rho_pT Lib "dampf64.dll" Alias "rho_pT@16" _
        (ByVal p As Double, ByVal T As Double) As Double

    Declare Function rho_ph Lib "dampf64.dll" Alias "rho_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double

    Declare Function rho_ps Lib "dampf64.dll" Alias "rho_ps@16" _
        (ByVal p As Double, ByVal s As Double) As Double

    ''' <summary>
    ''' This block and the ones that follow (u, Cp, Cv, w) repeat the same layout: _p and _T
    ''' single-argument forms first, then the pair forms.
    ''' </summary>
    Declare Function sV_p Lib "dampf64.dll" Alias "sV_p@8" _
        (ByVal p As Double) As Double

    Declare Function sL_p Lib "dampf64.dll" Alias "sL_p@8" _
        (ByVal p As Double) As Double

    Declare Function sV_T Lib "dampf64.dll" Alias "sV_T@8" _
        (ByVal T As Double) As Double

    Declare Function sL_T Lib "dampf64.dll" Alias "sL_T@8" _
        (ByVal T As Double) As Double

    Declare Function s_pT Lib "dampf64.dll" Alias "s_pT@16" _
        (ByVal p As Double, ByVal T As Double) As Double
    Declare Function s_ph Lib "dampf64.dll" Alias "s_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double

    Declare Function uV_p Lib "dampf64.dll" Alias "uV_p@8" _
        (ByVal p As Double) As Double

    Declare Function uL_p Lib "dampf64.dll" Alias "uL_p@8" _
        (ByVal p As Double) As Double

    Declare Function uV_T Lib "dampf64.dll" Alias "uV_T@8" _
        (ByVal T As Double) As Double

    Declare Function uL_T Lib "dampf64.dll" Alias "uL_T@8" _
        (ByVal T As Double) As Double

    Declare Function u_pT Lib "dampf64.dll" Alias "u_pT@16" _
        (ByVal p As Double, ByVal T As Double) As Double

    Declare Function u_ph Lib "dampf64.dll" Alias "u_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double

    Declare Function u_ps Lib "dampf64.dll" Alias "u_ps@16" _
        (ByVal p As Double, ByVal s As Double) As Double

    Declare Function CpV_p Lib "dampf64.dll" Alias "CpV_p@8" _
        (ByVal p As Double) As Double

    Declare Function CpL_p Lib "dampf64.dll" Alias "CpL_p@8" _
        (ByVal p As Double) As Double

    Declare Function CpV_T Lib "dampf64.dll" Alias "CpV_T@8" _
        (ByVal T As Double) As Double

    Declare Function CpL_T Lib "dampf64.dll" Alias "CpL_T@8" _
        (ByVal T As Double) As Double

    Declare Function Cp_pT Lib "dampf64.dll" Alias "Cp_pT@16" _
        (ByVal p As Double, ByVal T As Double) As Double
    Declare Function Cp_ph Lib "dampf64.dll" Alias "Cp_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double
    Declare Function Cp_ps Lib "dampf64.dll" Alias "Cp_ps@16" _
        (ByVal p As Double, ByVal s As Double) As Double

    Declare Function CvV_p Lib "dampf64.dll" Alias "CvV_p@8" _
        (ByVal p As Double) As Double

    Declare Function CvL_p Lib "dampf64.dll" Alias "CvL_p@8" _
        (ByVal p As Double) As Double

    Declare Function CvV_T Lib "dampf64.dll" Alias "CvV_T@8" _
        (ByVal T As Double) As Double

    Declare Function CvL_T Lib "dampf64.dll" Alias "CvL_T@8" _
        (ByVal T As Double) As Double

    Declare Function Cv_pT Lib "dampf64.dll" Alias "Cv_pT@16" _
        (ByVal p As Double, ByVal T As Double) As Double

    Declare Function Cv_ph Lib "dampf64.dll" Alias "Cv_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double

    Declare Function Cv_ps Lib "dampf64.dll" Alias "Cv_ps@16" _
        (ByVal p As Double, ByVal s As Double) As Double

    ''' <summary>
    ''' These six follow the same argument order as the blocks above, and any range checking happens
    ''' inside the library, not here.
    ''' </summary>
    Declare Function wV_p Lib "dampf64.dll" Alias "wV_p@8" _
        (ByVal p As Double) As Double

    Declare Function wL_p Lib "dampf64.dll" Alias "wL_p@8" _
        (ByVal p As Double) As Double

    Declare Function wV_T Lib "dampf64.dll" Alias "wV_T@8" _
        (ByVal T As Double) As Double

    Declare Function wL_T Lib "dampf64.dll" Alias "wL_T@8" _
        (ByVal T As Double) As Double

    Declare Function w_pT Lib "dampf64.dll" Alias "w_pT@16" _
        (ByVal p As Double, ByVal T As Double) As Double
    Declare Function w_ph Lib "dampf64.dll" Alias "w_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double
    Declare Function w_ps Lib "dampf64.dll" Alias "w_ps@16" _
        (ByVal p As Double, ByVal s As Double) As Double

    Declare Function my_pT Lib "dampf64.dll" Alias "my_pT@16" _
        (ByVal p As Double, ByVal T As Double) As Double
    Declare Function my_ph Lib "dampf64.dll" Alias "my_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double
    Declare Function my_ps Lib "dampf64.dll" Alias "my_ps@16" _
        (ByVal p As Double, ByVal s As Double) As Double


    ''' <summary>
    ''' The alias keeps the lowercase spelling pr_pT because the export lookup is case-sensitive,
    ''' while VB callers may write Pr_pT in any case. Pr_ph is declared the same way.
    ''' </summary>
    Declare Function Pr_pT Lib "dampf64.dll" Alias "pr_pT@16" _
        (ByVal p As Double, ByVal T As Double) As Double
    Declare Function Pr_ph Lib "dampf64.dll" Alias "pr_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double


    Declare Function Kappa_pT Lib "dampf64.dll" Alias "Kappa_pT@16" _
        (ByVal p As Double, ByVal T As Double) As Double
    Declare Function Kappa_ph Lib "dampf64.dll" Alias "Kappa_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double

    ''' <summary>
    ''' The VB name st_t and the alias both use a lowercase t. VB identifiers ignore case, so
    ''' another declaration differing only in case would clash with this one.
    ''' </summary>
    Declare Function st_t Lib "dampf64.dll" Alias "st_t@8" _
        (ByVal T As Double) As Double

    Declare Function st_p Lib "dampf64.dll" Alias "st_p@8" _
        (ByVal p As Double) As Double

    Declare Function tcL_p Lib "dampf64.dll" Alias "tcL_p@8" _
        (ByVal p As Double) As Double

    Declare Function tcV_p Lib "dampf64.dll" Alias "tcV_p@8" _
        (ByVal p As Double) As Double

    Declare Function tcL_T Lib "dampf64.dll" Alias "tcL_T@8" _
        (ByVal T As Double) As Double

    Declare Function tcV_T Lib "dampf64.dll" Alias "tcV_T@8" _
        (ByVal T As Double) As Double

    Declare Function tc_pT Lib "dampf64.dll" Alias "tc_pT@16" _
        (ByVal p As Double, ByVal T As Double) As Double
    Declare Function tc_ph Lib "dampf64.dll" Alias "tc_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double
    ''' <summary>
    ''' The argument order here is h then s, matching the suffix, unlike tc_pT and tc_ph, which take
    ''' p first.
    ''' </summary>
    Declare Function tc_hs Lib "dampf64.dll" Alias "tc_hs@16" _
        (ByVal h As Double, ByVal s As Double) As Double


    ''' <summary>
    ''' These take p first, then h or s. The signatures have no ByRef or status output, so whatever
    ''' the native routine does with unusable input can reach the caller only through the returned
    ''' Double or an exception.
    ''' </summary>
    Declare Function x_ph Lib "dampf64.dll" Alias "x_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double
    Declare Function x_ps Lib "dampf64.dll" Alias "x_ps@16" _
        (ByVal p As Double, ByVal s As Double) As Double

    Declare Function vx_ph Lib "dampf64.dll" Alias "vx_ph@16" _
        (ByVal p As Double, ByVal h As Double) As Double
    Declare Function vx_ps Lib "dampf64.dll" Alias "vx_ps@16" _
        (ByVal p As Double, ByVal s As Double) As Double

End Module
