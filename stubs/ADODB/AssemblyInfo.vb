Friend Module Mod_ADODB_Assembly
End Module
