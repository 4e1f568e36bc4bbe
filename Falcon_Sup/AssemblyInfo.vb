'// Falcon_Sup: placeholder until its members arrive.
Friend Module Mod_Falcon_Sup_Assembly
End Module
