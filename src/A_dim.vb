''' <summary>
''' State shared by the screens and the routines that read and write the image WD.
''' </summary>
Module A_dim
    ''' <summary>True while code fills controls, so that their handlers leave WD alone.</summary>
    Public Forminit As Boolean
    ''' <summary>1 for each channel that is in use.</summary>
    Public CHac(127) As Byte
    ''' <summary>The length of each channel's name.</summary>
    Public CHacN(127) As Integer
    ''' <summary>Band of VFO A and of VFO B: 0 is VHF, 1 is UHF.</summary>
    Public Aband As Integer
    Public Bband As Integer
    ''' <summary>The grid's row count when the optional screen was last activated.</summary>
    Public CHNumNow As Byte
    ''' <summary>A channel name is bytes 0 to CHnameLen - 1 of its row.</summary>
    Public CHnameLen As Integer = 6
    Public AFCH_DataEmpty_backcolor As Color = Color.Gainsboro
    Public AFCH_ChannelNo_backcolor As Color = Color.LightSteelBlue
    ''' <summary>The BCD number of a channel frequency divided by this gives MHz.</summary>
    Public CHdotN As Double = 100000
    ''' <summary>The result of the last frequency range check of ReadToLoad.</summary>
    Public Runcode As Boolean
End Module
