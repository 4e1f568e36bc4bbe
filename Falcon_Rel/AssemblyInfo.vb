'// Falcon_Rel: placeholder until its members arrive.
Friend Module Mod_Falcon_Rel_Assembly
End Module
