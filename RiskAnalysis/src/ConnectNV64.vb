''' <summary>
''' Declares the same two exports of NAVI\MASDataExchange.dll as ConnectNV32, with identical
''' declarations, each taking a TParamRecNAVI record by reference.
''' </summary>
Module ConnectNV64
    'To connect some function in MASDataExchange.dll (in x64 mode)

    <Runtime.InteropServices.DllImport("NAVI\MASDataExchange.dll", ExactSpelling:=True,
     CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> Public Function CallExgExpDLL3(ByRef sParam As ExternalDataLink.TParamRecNAVI) As Integer
    End Function

    ''' <summary>
    ''' SetLastError keeps the native error code, so callers can read it through
    ''' Marshal.GetLastWin32Error right after the call.
    ''' </summary>
    <Runtime.InteropServices.DllImport("NAVI\MASDataExchange.dll", ExactSpelling:=True,
     CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> Public Function CallExgImpDLL3(ByRef sParam As ExternalDataLink.TParamRecNAVI) As Integer
    End Function

End Module
