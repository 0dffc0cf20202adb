Namespace My.Resources

    ''' <summary>The program's images, kept in Resources.resx as PNG text (each a blank placeholder).</summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("LORRAVIA.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Private Function Imagem(ByVal nome As String) As System.Drawing.Bitmap
            Return New System.Drawing.Bitmap(New System.IO.MemoryStream(Convert.FromBase64String(ResourceManager.GetString(nome))))
        End Function


        Friend ReadOnly Property _exit() As System.Drawing.Bitmap
            Get
                Return Imagem("_exit")
            End Get
        End Property

        Friend ReadOnly Property _Stop() As System.Drawing.Bitmap
            Get
                Return Imagem("_Stop")
            End Get
        End Property

        Friend ReadOnly Property Add_Card() As System.Drawing.Bitmap
            Get
                Return Imagem("Add_Card")
            End Get
        End Property

        Friend ReadOnly Property Back___Previous() As System.Drawing.Bitmap
            Get
                Return Imagem("Back___Previous")
            End Get
        End Property

        Friend ReadOnly Property be_trace_quadrado_branco2() As System.Drawing.Bitmap
            Get
                Return Imagem("be_trace_quadrado_branco2")
            End Get
        End Property

        Friend ReadOnly Property Box_Empty() As System.Drawing.Bitmap
            Get
                Return Imagem("Box_Empty")
            End Get
        End Property

        Friend ReadOnly Property calculator() As System.Drawing.Bitmap
            Get
                Return Imagem("calculator")
            End Get
        End Property

        Friend ReadOnly Property calculator1() As System.Drawing.Bitmap
            Get
                Return Imagem("calculator1")
            End Get
        End Property

        Friend ReadOnly Property compfile() As System.Drawing.Bitmap
            Get
                Return Imagem("compfile")
            End Get
        End Property

        Friend ReadOnly Property computer() As System.Drawing.Bitmap
            Get
                Return Imagem("computer")
            End Get
        End Property

        Friend ReadOnly Property Delete() As System.Drawing.Bitmap
            Get
                Return Imagem("Delete")
            End Get
        End Property

        Friend ReadOnly Property Document() As System.Drawing.Bitmap
            Get
                Return Imagem("Document")
            End Get
        End Property

        Friend ReadOnly Property Download() As System.Drawing.Bitmap
            Get
                Return Imagem("Download")
            End Get
        End Property

        Friend ReadOnly Property Email_App_Icon() As System.Drawing.Bitmap
            Get
                Return Imagem("Email_App_Icon")
            End Get
        End Property

        Friend ReadOnly Property Extensions() As System.Drawing.Bitmap
            Get
                Return Imagem("Extensions")
            End Get
        End Property

        Friend ReadOnly Property folder_works() As System.Drawing.Bitmap
            Get
                Return Imagem("folder_works")
            End Get
        End Property

        Friend ReadOnly Property Folder_Yellow_Stuff() As System.Drawing.Bitmap
            Get
                Return Imagem("Folder_Yellow_Stuff")
            End Get
        End Property

        Friend ReadOnly Property Forward___Next() As System.Drawing.Bitmap
            Get
                Return Imagem("Forward___Next")
            End Get
        End Property

        Friend ReadOnly Property Go() As System.Drawing.Bitmap
            Get
                Return Imagem("Go")
            End Get
        End Property

        Friend ReadOnly Property H__Line() As System.Drawing.Bitmap
            Get
                Return Imagem("H__Line")
            End Get
        End Property

        Friend ReadOnly Property Map() As System.Drawing.Bitmap
            Get
                Return Imagem("Map")
            End Get
        End Property

        Friend ReadOnly Property Misc_Printer_Floppy_Default_icon() As System.Drawing.Bitmap
            Get
                Return Imagem("Misc_Printer_Floppy_Default_icon")
            End Get
        End Property

        Friend ReadOnly Property my_pictures() As System.Drawing.Bitmap
            Get
                Return Imagem("my_pictures")
            End Get
        End Property

        Friend ReadOnly Property Notes() As System.Drawing.Bitmap
            Get
                Return Imagem("Notes")
            End Get
        End Property

        Friend ReadOnly Property Properties() As System.Drawing.Bitmap
            Get
                Return Imagem("Properties")
            End Get
        End Property

        Friend ReadOnly Property rails() As System.Drawing.Bitmap
            Get
                Return Imagem("rails")
            End Get
        End Property

        Friend ReadOnly Property Refresh() As System.Drawing.Bitmap
            Get
                Return Imagem("Refresh")
            End Get
        End Property

        Friend ReadOnly Property Save() As System.Drawing.Bitmap
            Get
                Return Imagem("Save")
            End Get
        End Property

        Friend ReadOnly Property Shutdown() As System.Drawing.Bitmap
            Get
                Return Imagem("Shutdown")
            End Get
        End Property

        Friend ReadOnly Property Spell() As System.Drawing.Bitmap
            Get
                Return Imagem("Spell")
            End Get
        End Property

        Friend ReadOnly Property statistics() As System.Drawing.Bitmap
            Get
                Return Imagem("statistics")
            End Get
        End Property

        Friend ReadOnly Property Stop_2() As System.Drawing.Bitmap
            Get
                Return Imagem("Stop_2")
            End Get
        End Property

        Friend ReadOnly Property Stuff_1() As System.Drawing.Bitmap
            Get
                Return Imagem("Stuff_1")
            End Get
        End Property

        Friend ReadOnly Property Switch_User() As System.Drawing.Bitmap
            Get
                Return Imagem("Switch_User")
            End Get
        End Property

        Friend ReadOnly Property tutorials_folder() As System.Drawing.Bitmap
            Get
                Return Imagem("tutorials_folder")
            End Get
        End Property

        Friend ReadOnly Property Utilities() As System.Drawing.Bitmap
            Get
                Return Imagem("Utilities")
            End Get
        End Property

        Friend ReadOnly Property Write() As System.Drawing.Bitmap
            Get
                Return Imagem("Write")
            End Get
        End Property
    End Module
End Namespace
