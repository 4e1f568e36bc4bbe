'// Falcon_Sys: placeholder until its members arrive.
Friend Module Mod_Falcon_Sys_Assembly
End Module
