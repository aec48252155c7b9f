' Prepares a Minecraft server folder from this form's controls: button1 writes eula.txt and
' server.properties into folder_path, and button2 copies a chosen PNG into it as server-icon.png.
' button1 first copies each control's Text into a variable. It then builds the properties file
' from those variables plus fixed values, and opens the folder in Explorer. Both handlers build
' paths from folder_path. Both catch every exception and show its message in a box instead of
' letting it escape.
Public Partial Class WindowsForm2_f
    Public Sub New()
        InitializeComponent()
    End Sub

    Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Try
            ' The False argument overwrites any existing eula.txt rather than appending. Minecraft
            ' servers refuse to start until this file contains eula=true.
            My.Computer.FileSystem.WriteAllText(folder_path & "/eula.txt", "# UPDATED BY M.S.C" & System.Environment.NewLine & "# DON T ERASE ANYTHING" & System.Environment.NewLine & "eula=true", False)
            ' The bar advances through 5, 10, 25, 35, 50 and 100. After an exception it stays at
            ' the last value reached, for example 50 when writing server.properties fails.
            progressBar1.Value = 5
            ' Each control's Text is taken as typed, with no checks. An empty box becomes an empty
            ' value such as "spawn-animals=" in the file.
            animalls = animals.Text
            netherr = nether.Text
            broatcast_op_plr = broadcast_plr_console_op.Text
            command_block = cmdblock.Text
            dificility = difficility.Text
            progressBar1.Value = 10
            ' The "Not A Cracked Minecraft" choice is the server's online-mode.
            online_mode = comboBox1.Text
            flyy = fly.Text
            force_gamemode = forcegamemode.Text
            force_white_list = forcewhiteliste.Text
            function_permission_level = functionpermissionlevel.Text
            gamemodee = gamemode.Text
            generate_structure = generatestructure.Text
            generatorr = generator.Text
            hardcoree = hardcore.Text
            max_build_tall = maxbuildhigh.Text
            maxplrr = maxplr.Text
            ' Numeric settings such as max players stay strings here, so a non-number typed in the
            ' box is written unchanged.
            progressBar1.Value = 25
            max_world_size = maxworld.Text
            monsterss = monsters.Text
            op_permission_level = oplevel.Text
            pvpp = pvp.Text
            vue_distance = renderdistance.Text
            generation_seed = seedgen.Text
            spawn_protection = spawnportection.Text
            ip_adresse = textBox13.Text
            progressBar1.Value = 35
            port = textBox14.Text
            villgers = village.Text
            white_list = whitelist.Text
            world_name = worldname.Text
            world_type = worldtype.Text
            world_description = worlddescription.Text
            progressBar1.Value = 50
            ' The whole file is rebuilt and overwritten each time, so hand edits to
            ' server.properties are lost. Keys not tied to a control get fixed values, such as
            ' query.port 25565, rcon.port 25575 with rcon disabled, and player-idle-timeout 0. A
            ' value holding a line break would split across two lines of the file.
            My.Computer.FileSystem.WriteAllText(folder_path & "/server.properties", "#Minecraft server properties" & System.Environment.NewLine & "#modified by M.S.C" & System.Environment.NewLine & "spawn-protection=" & spawn_protection & System.Environment.NewLine & "max-tick-time=60000" & System.Environment.NewLine & "query.port=25565" & System.Environment.NewLine & "generator-settings=" & generatorr & System.Environment.NewLine & "sync-chunk-writes=true" & System.Environment.NewLine & "force-gamemode=" & force_gamemode & System.Environment.NewLine & "allow-nether=" & netherr & System.Environment.NewLine & "enforce-whitelist=" & force_white_list & System.Environment.NewLine & "gamemode=" & gamemodee & System.Environment.NewLine & "broadcast-console-to-ops=" & broatcast_op_plr & System.Environment.NewLine & "enable-query=false" & System.Environment.NewLine & "player-idle-timeout=0" & System.Environment.NewLine & "text-filtering-config=" & System.Environment.NewLine & "difficulty=" & dificility & System.Environment.NewLine & "spawn-monsters=" & monsterss & System.Environment.NewLine & "broadcast-rcon-to-ops=true" & System.Environment.NewLine & "op-permission-level=" & op_permission_level & System.Environment.NewLine & "pvp=" & pvpp & System.Environment.NewLine & "entity-broadcast-range-percentage=100" & System.Environment.NewLine & "snooper-enabled=true" & System.Environment.NewLine & "level-type=" & world_type & System.Environment.NewLine & "hardcore=" & hardcoree & System.Environment.NewLine & "enable-status=true" & System.Environment.NewLine & "enable-command-block=" & command_block & System.Environment.NewLine & "max-players=" & maxplrr & System.Environment.NewLine & "network-compression-threshold=256" & System.Environment.NewLine & "resource-pack-sha1=" & System.Environment.NewLine & "max-world-size=" & max_world_size & System.Environment.NewLine & "function-permission-level=" & function_permission_level & System.Environment.NewLine & "rcon.port=25575" & System.Environment.NewLine & "server-port=" & port & System.Environment.NewLine & "server-ip=" & ip_adresse & System.Environment.NewLine & "spawn-npcs=" & villgers & System.Environment.NewLine & "allow-flight=" & flyy & System.Environment.NewLine & "level-name=" & world_name & System.Environment.NewLine & "view-distance=" & vue_distance & System.Environment.NewLine & "resource-pack=" & System.Environment.NewLine & "spawn-animals=" & animalls & System.Environment.NewLine & "white-list=" & white_list & System.Environment.NewLine & "rcon.password=" & System.Environment.NewLine & "generate-structures=" & generate_structure & System.Environment.NewLine & "online-mode=" & online_mode & System.Environment.NewLine & "max-build-height=" & max_build_tall & System.Environment.NewLine & "level-seed=" & generation_seed & System.Environment.NewLine & "prevent-proxy-connections=false" & System.Environment.NewLine & "use-native-transport=true" & System.Environment.NewLine & "enable-jmx-monitoring=false" & System.Environment.NewLine & "motd=" & world_description & System.Environment.NewLine & "rate-limit=0" & System.Environment.NewLine & "enable-rcon=false" & System.Environment.NewLine, False)
            ' The success box is modal, so Explorer opens and the bar reaches 100 only after the
            ' user dismisses it.
            MessageBox.Show("[SUCCES] : The Server is Configured" & System.Environment.NewLine & System.Environment.NewLine & "Do this Steps : " & System.Environment.NewLine & "1. execute the launch.exe to launch the server and wait..." & System.Environment.NewLine & System.Environment.NewLine & "[INFO] : There are 2 Windows will be appeared , Don't Close Them" & System.Environment.NewLine & "[INFO] : If you want to close the server just close one of the 2 Windows", "Minecraft Server Configuration", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The path is wrapped in quotes so that a folder_path containing spaces reaches
            ' Explorer as a single argument.
            Shell("explorer """ & folder_path & """", AppWinStyle.NormalFocus)
            progressBar1.Value = 100
        Catch ex As Exception
            ' Nothing is rolled back here. If server.properties fails to write, the eula.txt
            ' written earlier remains.
            MessageBox.Show(ex.Message, "ObtaNix", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        Try
            ' On Cancel, icon_path becomes an empty array, but the extension check below still
            ' runs on the dialog's current name.
            If openFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                icon_path = openFileDialog1.FileNames
            Else
                icon_path = {}
            End If
            icon_filename = openFileDialog1.SafeFileName
            ' GetFileInfo is used only to read the extension of the bare name. For example,
            ' "logo.PNG" gives ".PNG", which lowercases to ".png" and passes.
            icon_extention = My.Computer.FileSystem.GetFileInfo(icon_filename).Extension
            ' The dialog filter "*.png*" also lists names like "a.png.bak", so the extension is
            ' checked again here, in upper or lower case.
            If icon_extention.ToLower() = ".png" Then
                ' The copy uses the full path from FileName, not the bare SafeFileName. The True
                ' argument replaces any existing server-icon.png.
                file_path = openFileDialog1.FileName
                My.Computer.FileSystem.CopyFile(file_path, folder_path & "/server-icon.png", True)
                MessageBox.Show("[SUCCES] : The File is Loaded", "Minecraft Srver Configurator", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' A rejected file is not copied, and any icon already in the folder is left as it
                ' was.
                MessageBox.Show("[ERROR] : The File is not valid", "Minecraft Srver Configurator", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' Errors from reading file info or copying, such as a locked or missing file, end up
            ' here.
            MessageBox.Show(ex.Message, "ObtaNix", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
