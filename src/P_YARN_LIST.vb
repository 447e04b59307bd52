''' <summary>
''' The yarn list test screen F_MAIN's MENUYARN_Click opens; no menu item reaches it, and it has
''' nothing of its own yet.
''' </summary>
Public Class P_YARN_LIST
    Inherits B_PFP1
End Class

''' <summary>
''' The process-by-customer test screen P_JOB_PROCESS_Click opens; its menu item is never built,
''' and it has nothing of its own yet.
''' </summary>
Public Class P_JOB_PROCESS
    Inherits B_PFP1
End Class
