''' <summary>
''' Declares the two same-named exports from NXPRO\MASDataExchange.dll, differing from the NAVI
''' bindings only in folder and in passing a TParamRec record by reference.
''' </summary>
Module ConnectNX32
    'To connect some function in MASDataExchange.dll (in x32 mode)

    <Runtime.InteropServices.DllImport("NXPRO\MASDataExchange.dll", ExactSpelling:=True,
     CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> Public Function CallExgExpDLL3(ByRef sParam As ExternalDataLink.TParamRec) As Integer
    End Function

    ''' <summary>
    ''' The Ansi CharSet marshals any string fields of the record as single-byte ANSI text.
    ''' </summary>
    <Runtime.InteropServices.DllImport("NXPRO\MASDataExchange.dll", ExactSpelling:=True,
     CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> Public Function CallExgImpDLL3(ByRef sParam As ExternalDataLink.TParamRec) As Integer
    End Function

End Module
