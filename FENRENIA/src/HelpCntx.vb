''' <summary>
''' Defines named Short constants, one per topic title, each bound to a number from 1001 to 1018,
''' with no two titles sharing a value. Code can use these names in place of bare numbers, so a
''' topic's number is changed in one place.
''' </summary>
Module HelpCntx
    Public Const Errors_in_reading_or_writing_scaled_values As Short = 1018
    Public Const Compiling_and_Running_the_Program_s_ As Short = 1002
    Public Const Get_the_Peripheral_Running_FIRST As Short = 1003
    Public Const Host_computer_reboots_when_device_is_attached As Short = 1017
    Public Const Make_Copies_of_the_Originals As Short = 1009
    Public Const Modification_1__Add__Real_I_O__To_the_Peripheral As Short = 1010
    Public Const Modification_2__Add_Random_Outputs_to_the_PC_Program As Short = 1011
    Public Const Modifying_the_Program_s_ As Short = 1008
    Public Const Parts__and_Modules__of_the_PC_Program As Short = 1014
    Public Const Peripheral_Device_Problems As Short = 1005
    Public Const Refine_the_PC_Program As Short = 1013
    Public Const Refine_the_Peripheral_Code As Short = 1012
    Public Const Running_the_PC_Side_Program As Short = 1007
    Public Const Troubleshooting_Guide_for_HIDmaker_Projects As Short = 1015
    Public Const Using_HIDmaker_Test_Suite__Sold_Separately_ As Short = 1006
    Public Const Using_Windows_Device_Manager As Short = 1004
    Public Const Windows_device_manager_error__Device_cannot_start__Code_10__ As Short = 1016
    ''' <summary>
    ''' The constants are listed out of numeric order, and this lowest value, 1001, comes last, so
    ''' the order of declaration means nothing.
    ''' </summary>
    Public Const PC_Side__Programs_Generated_by_HIDmaker As Short = 1001
End Module
