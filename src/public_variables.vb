Module public_variables
    'This module is used to manage global variables. I had to add this th program because way earlier in the development process,
    'I had errors of a cicular referance. The program would crash on start. This avoids that problem completely

    Public paths As New pathList()
    ''' <summary>
    ''' Keep paths above EM; module fields initialize in order and EM needs paths.
    ''' </summary>
    Public EM As New EmployeeManager(paths)
End Module
