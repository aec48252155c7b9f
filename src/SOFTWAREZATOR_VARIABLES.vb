' Holds program-wide state as module-level fields that any code can read and write directly: a
' current plugin name, folder, file and icon paths, many server setting values, and a snapshot of
' Windows environment variables. Fields declared without a type are Object and start as Nothing,
' so they accept any value.
Imports System.IO

Public Module SOFTWAREZATOR_VARIABLES


Public SOFTWAREZATOR_CURRENT_PLUGIN As String

Public folder_path
Public file_path
Public icon_filename

Public file_exist

Public icon_extention
''' <summary>
''' Starts as an empty array rather than Nothing, so reading its Length before any assignment gives
''' 0.
''' </summary>
Public icon_path() As Object = {}

''' <summary>
''' None of these setting fields has an initial value, so code that reads one before it is assigned
''' gets Nothing.
''' </summary>
Public version
Public dificility
Public gamemodee
Public forge_or_mine_original

Public hardcoree
Public white_list
Public vue_distance
Public max_world_size
Public broatcast_op_plr

Public force_white_list
Public force_gamemode
Public spawn_protection
Public op_permission_level

Public command_block
Public flyy
Public pvpp
Public netherr
Public maxplrr

Public monsterss
Public animalls
Public villgers

Public ip_adresse
Public port

Public world_name
Public world_description
Public generatorr
Public generation_seed
Public generate_structure

Public max_build_tall

Public function_permission_level

Public online_mode
Public state_cracked_yes

Public world_type

''' <summary>
''' Also starts as an empty array, so it has zero elements until code replaces it.
''' </summary>
Public ALL_ARGUMENTS_APPLICATIONS() As Object = {}
''' <summary>
''' Each environment value is read once, when the module is first accessed. Later changes to the
''' process environment are not seen, and an unset variable leaves its field as Nothing.
''' </summary>
Public ALLUSERPROFILE = Environment.GetEnvironmentVariable("ALLUSERPROFILE")
Public APPDATA = Environment.GetEnvironmentVariable("APPDATA")
Public CLASSPATH = Environment.GetEnvironmentVariable("CLASSPATH")
Public CommonProgramFiles = Environment.GetEnvironmentVariable("CommonProgramFiles")
Public COMPUTERNAME = Environment.GetEnvironmentVariable("COMPUTERNAME")
Public ComSpec = Environment.GetEnvironmentVariable("ComSpec")
Public FP_NO_HOST_CHECK = Environment.GetEnvironmentVariable("FP_NO_HOST_CHECK")
Public HOMEDRIVE = Environment.GetEnvironmentVariable("HOMEDRIVE")
Public HOMEPATH = Environment.GetEnvironmentVariable("HOMEPATH")
Public LOCALAPPDATA = Environment.GetEnvironmentVariable("LOCALAPPDATA")
Public LOGONSERVER = Environment.GetEnvironmentVariable("LOGONSERVER")
Public NUMBER_OF_PROCESSORS = Environment.GetEnvironmentVariable("NUMBER_OF_PROCESSORS")
Public OS = Environment.GetEnvironmentVariable("OS")
Public PATH = Environment.GetEnvironmentVariable("PATH")
Public PATHEXT = Environment.GetEnvironmentVariable("PATHEXT")
Public PROCESSOR_ARCHITECTURE = Environment.GetEnvironmentVariable("PROCESSOR_ARCHITECTURE")
Public PROCESSOR_IDENTIFIER = Environment.GetEnvironmentVariable("PROCESSOR_IDENTIFIER")
Public PROCESSOR_LEVEL = Environment.GetEnvironmentVariable("PROCESSOR_LEVEL")
Public PROCESSOR_REVISION = Environment.GetEnvironmentVariable("PROCESSOR_REVISION")
Public ProgramData = Environment.GetEnvironmentVariable("ProgramData")
Public ProgramFiles = Environment.GetEnvironmentVariable("ProgramFiles")
''' <summary>
''' Square brackets are needed because Public is a Visual Basic keyword.
''' </summary>
Public [PUBLIC] = Environment.GetEnvironmentVariable("PUBLIC")
Public SESSIONNAME = Environment.GetEnvironmentVariable("SESSIONNAME")
Public SystemDrive = Environment.GetEnvironmentVariable("SystemDrive")
Public SystemRoot = Environment.GetEnvironmentVariable("SystemRoot")
Public TEMP = Environment.GetEnvironmentVariable("TEMP")
Public TMP = Environment.GetEnvironmentVariable("TMP")
Public USERDOMAIN = Environment.GetEnvironmentVariable("USERDOMAIN")
Public USERNAME = Environment.GetEnvironmentVariable("USERNAME")
Public USERPROFILE = Environment.GetEnvironmentVariable("USERPROFILE")
Public windir = Environment.GetEnvironmentVariable("windir")

End Module
