''' <summary>
''' Declares two native entry points in NAVI\MASDataExchange.dll, each passing a TParamRecNAVI
''' record by reference and returning the native Integer result.
''' </summary>
Module ConnectNV32
    'To connect some function in MASDataExchange.dll (in x32 mode)

    <Runtime.InteropServices.DllImport("NAVI\MASDataExchange.dll", ExactSpelling:=True,
     CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> Public Function CallExgExpDLL3(ByRef sParam As ExternalDataLink.TParamRecNAVI) As Integer
    End Function

    ''' <summary>
    ''' ExactSpelling makes the runtime look up this export name only, with no A or W suffix added.
    ''' </summary>
    <Runtime.InteropServices.DllImport("NAVI\MASDataExchange.dll", ExactSpelling:=True,
     CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> Public Function CallExgImpDLL3(ByRef sParam As ExternalDataLink.TParamRecNAVI) As Integer
    End Function

End Module
