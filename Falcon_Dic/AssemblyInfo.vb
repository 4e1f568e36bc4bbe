'// Falcon_Dic: placeholder until its members arrive.
Friend Module Mod_Falcon_Dic_Assembly
End Module
