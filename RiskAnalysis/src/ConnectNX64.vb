''' <summary>
''' Declares the same NXPRO\MASDataExchange.dll bindings as ConnectNX32, each export receiving a
''' TParamRec by reference and returning the native Integer result.
''' </summary>
Module ConnectNX64
    'To connect some function in MASDataExchange.dll (in x64 mode)

    <Runtime.InteropServices.DllImport("NXPRO\MASDataExchange.dll", ExactSpelling:=True,
     CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> Public Function CallExgExpDLL3(ByRef sParam As ExternalDataLink.TParamRec) As Integer
    End Function

    ''' <summary>
    ''' The empty body never runs, because the attribute sends each call straight to the native
    ''' export.
    ''' </summary>
    <Runtime.InteropServices.DllImport("NXPRO\MASDataExchange.dll", ExactSpelling:=True,
     CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> Public Function CallExgImpDLL3(ByRef sParam As ExternalDataLink.TParamRec) As Integer
    End Function

End Module
