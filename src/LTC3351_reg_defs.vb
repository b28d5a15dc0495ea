''' <summary>
''' Register map and single-field access for one device on an SMBus. Each public descriptor packs a
''' register's command code into bits 0-7, the field width minus one into bits 8-11, and the field's
''' starting bit into bits 12-15; get_subaddr, get_size and get_offset read exactly those bit
''' ranges. A descriptor therefore describes a field 1 to 16 bits wide, starting at bit 0 to 15, in
''' a register whose command code is &amp;H00 to &amp;HFF. The private SUBADDR, SIZE, OFFSET and
''' MASK constants document each field. The PRESET constants name the values a field takes.
''' </summary>
Public Class LTC3351_reg_defs

    ''' <summary>
    ''' Declared as Byte so it can go straight into the addr argument of LTC3351_init. That method
    ''' stores addr unchanged and hands it to every read and write callback.
    ''' </summary>
    Public Const LTC3351_ADDR_09 As Byte = &H9

    ''' <summary>
    ''' Each register block starts with a Byte command code like this one. Every descriptor that
    ''' uses it writes it as SUBADDR &lt;&lt; 8. Because SUBADDR is a Byte, Visual Basic masks the
    ''' shift count to 0-7, so 8 becomes 0 and the code stays in bits 0-7, where get_subaddr reads
    ''' it. For this register the whole-register descriptor works out to &amp;H00 Or &amp;HF00 =
    ''' &amp;H0F00. Declaring a SUBADDR as a wider type would move the code into bits 8-15 and
    ''' change every descriptor built from it.
    ''' </summary>
    Private Const LTC3351_CTL_REG_SUBADDR As Byte = (&H0)
    ''' <summary>
    ''' Descriptor for the whole 16-bit control register: width 16, starting bit 0. The fields below
    ''' are bits 0 to 8 and bit 10 of it. Bit 9 and bits 11 to 15 have no field defined here.
    ''' </summary>
    Public Const LTC3351_CTL_REG As UShort = (LTC3351_CTL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' The start-measurement field is width 1 at bit 0 of command code &amp;H00, so every part of
    ''' its descriptor is zero: 0 Or 0 Or (1 - 1 &lt;&lt; 8) = &amp;H0000. A descriptor value of 0
    ''' is therefore a real field here, not an empty or missing one. Any code that treats a
    ''' descriptor of 0 as "no field" would skip this one.
    ''' </summary>
    Private Const LTC3351_CTL_START_CAP_ESR_MEAS_SUBADDR As Byte = (&H0)
    Private Const LTC3351_CTL_START_CAP_ESR_MEAS_SIZE As Byte = (&H1)
    ''' <summary>
    ''' An offset of 0 makes the uncast Byte shift in the descriptor harmless, because 0 shifted by
    ''' any amount is 0. Nonzero offsets are cast to UShort before the shift. A Byte shift count is
    ''' masked to 0-7, so &lt;&lt; 12 on a Byte would shift by only 4 and leave the offset in bits
    ''' 4-7 instead of 12-15.
    ''' </summary>
    Private Const LTC3351_CTL_START_CAP_ESR_MEAS_OFFSET As Byte = (&H0)
    ''' <summary>
    ''' The MASK constants are written out as literals. Here width 1 at bit 0 gives &amp;H1, the
    ''' same value get_mask builds from the descriptor. Editing a MASK constant does not change how
    ''' the field is accessed, because get_mask rebuilds the mask from the descriptor on every call.
    ''' </summary>
    Private Const LTC3351_CTL_START_CAP_ESR_MEAS_MASK As UShort = &H1
    ''' <summary>
    ''' Start and stop are separate bits, 0 and 2. Writing one through
    ''' LTC3351_read_modify_write_register writes back the other exactly as it was read.
    ''' </summary>
    Public Const LTC3351_CTL_START_CAP_ESR_MEAS As UShort = (LTC3351_CTL_START_CAP_ESR_MEAS_OFFSET << 12) Or (LTC3351_CTL_START_CAP_ESR_MEAS_SUBADDR << 8) Or (LTC3351_CTL_START_CAP_ESR_MEAS_SIZE - 1 << 8)

    ' Preset names for LTC3351_CTL_START_CAP_ESR_MEAS
    Private Const LTC3351_CTL_START_CAP_ESR_MEAS_PRESET_START_MEASUREMENT As UShort = 1

    ''' <summary>
    ''' GPI_BUFFER_EN descriptor: (1 &lt;&lt; 12) Or &amp;H00 Or 0 = &amp;H1000. Decoding
    ''' &amp;H1000, get_subaddr gives &amp;H00, get_size gives 0 + 1 = 1 and get_offset gives 1, so
    ''' get_mask gives &amp;H2, matching the MASK constant below.
    ''' </summary>
    Private Const LTC3351_CTL_GPI_BUFFER_EN_SUBADDR As Byte = (&H0)
    Private Const LTC3351_CTL_GPI_BUFFER_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_CTL_GPI_BUFFER_EN_OFFSET As Byte = (&H1)
    Private Const LTC3351_CTL_GPI_BUFFER_EN_MASK As UShort = &H2
    ''' <summary>
    ''' One-bit field at bit 1 of the control register. As with every one-bit field, only the values
    ''' 0 and 1 belong in it.
    ''' </summary>
    Public Const LTC3351_CTL_GPI_BUFFER_EN As UShort = (CUShort(LTC3351_CTL_GPI_BUFFER_EN_OFFSET) << 12) Or (LTC3351_CTL_GPI_BUFFER_EN_SUBADDR << 8) Or (LTC3351_CTL_GPI_BUFFER_EN_SIZE - 1 << 8)

    ''' <summary>
    ''' The stop bit is in the same register as the start bit, so a write to either one goes through
    ''' a read of command code &amp;H00. Its descriptor is &amp;H2000, which is starting bit 2 and
    ''' width 1. Read back with LTC3351_read_register, it yields (value And &amp;H4) &gt;&gt; 2,
    ''' which is 0 or 1.
    ''' </summary>
    Private Const LTC3351_CTL_STOP_CAP_ESR_MEAS_SUBADDR As Byte = (&H0)
    Private Const LTC3351_CTL_STOP_CAP_ESR_MEAS_SIZE As Byte = (&H1)
    Private Const LTC3351_CTL_STOP_CAP_ESR_MEAS_OFFSET As Byte = (&H2)
    Private Const LTC3351_CTL_STOP_CAP_ESR_MEAS_MASK As UShort = &H4
    ''' <summary>
    ''' Stop bit at bit 2. Its preset value 1 mirrors the start bit's preset.
    ''' </summary>
    Public Const LTC3351_CTL_STOP_CAP_ESR_MEAS As UShort = (CUShort(LTC3351_CTL_STOP_CAP_ESR_MEAS_OFFSET) << 12) Or (LTC3351_CTL_STOP_CAP_ESR_MEAS_SUBADDR << 8) Or (LTC3351_CTL_STOP_CAP_ESR_MEAS_SIZE - 1 << 8)

    ' Preset names for LTC3351_CTL_STOP_CAP_ESR_MEAS
    Private Const LTC3351_CTL_STOP_CAP_ESR_MEAS_PRESET_STOP_MEASUREMENT As UShort = 1

    ''' <summary>
    ''' CAP_SCALE descriptor: 3 &lt;&lt; 12 = &amp;H3000. To select the small-capacitance preset
    ''' through LTC3351_read_modify_write_register, pass data 1. With the register at &amp;H0000,
    ''' the write sends (&amp;H0000 And Not &amp;H8) Or (1 &lt;&lt; 3) = &amp;H0008.
    ''' </summary>
    Private Const LTC3351_CTL_CAP_SCALE_SUBADDR As Byte = (&H0)
    Private Const LTC3351_CTL_CAP_SCALE_SIZE As Byte = (&H1)
    Private Const LTC3351_CTL_CAP_SCALE_OFFSET As Byte = (&H3)
    Private Const LTC3351_CTL_CAP_SCALE_MASK As UShort = &H8
    ''' <summary>
    ''' One-bit field at bit 3. The presets below give 0 for large and 1 for small capacitance.
    ''' </summary>
    Public Const LTC3351_CTL_CAP_SCALE As UShort = (CUShort(LTC3351_CTL_CAP_SCALE_OFFSET) << 12) Or (LTC3351_CTL_CAP_SCALE_SUBADDR << 8) Or (LTC3351_CTL_CAP_SCALE_SIZE - 1 << 8)

    ' Preset names for LTC3351_CTL_CAP_SCALE
    Private Const LTC3351_CTL_CAP_SCALE_PRESET_LARGE_CAP As UShort = 0
    ''' <summary>
    ''' These presets are the only two values a one-bit field can hold.
    ''' </summary>
    Private Const LTC3351_CTL_CAP_SCALE_PRESET_SMALL_CAP As UShort = 1

    ''' <summary>
    ''' DISABLE_SHUNT at bit 4 gives descriptor &amp;H4000 and mask &amp;H10. If the control
    ''' register reads &amp;H000B, writing 1 sends &amp;H000B Or &amp;H10 = &amp;H001B. Writing 0
    ''' sends &amp;H000B And Not &amp;H10 = &amp;H000B, because bit 4 was already clear.
    ''' </summary>
    Private Const LTC3351_CTL_DISABLE_SHUNT_SUBADDR As Byte = (&H0)
    Private Const LTC3351_CTL_DISABLE_SHUNT_SIZE As Byte = (&H1)
    Private Const LTC3351_CTL_DISABLE_SHUNT_OFFSET As Byte = (&H4)
    Private Const LTC3351_CTL_DISABLE_SHUNT_MASK As UShort = &H10
    Public Const LTC3351_CTL_DISABLE_SHUNT As UShort = (CUShort(LTC3351_CTL_DISABLE_SHUNT_OFFSET) << 12) Or (LTC3351_CTL_DISABLE_SHUNT_SUBADDR << 8) Or (LTC3351_CTL_DISABLE_SHUNT_SIZE - 1 << 8)

    ''' <summary>
    ''' The control fields from here to FORCE_ITST_ON follow one pattern: bit n in command code
    ''' &amp;H00 gives descriptor n &lt;&lt; 12. Bits 5, 6, 7 and 8 therefore give &amp;H5000,
    ''' &amp;H6000, &amp;H7000 and &amp;H8000. Only the top nibble differs between them, and it is
    ''' the only part get_offset reads.
    ''' </summary>
    Private Const LTC3351_CTL_HOTSWAP_DISABLE_SUBADDR As Byte = (&H0)
    Private Const LTC3351_CTL_HOTSWAP_DISABLE_SIZE As Byte = (&H1)
    Private Const LTC3351_CTL_HOTSWAP_DISABLE_OFFSET As Byte = (&H5)
    Private Const LTC3351_CTL_HOTSWAP_DISABLE_MASK As UShort = &H20
    Public Const LTC3351_CTL_HOTSWAP_DISABLE As UShort = (CUShort(LTC3351_CTL_HOTSWAP_DISABLE_OFFSET) << 12) Or (LTC3351_CTL_HOTSWAP_DISABLE_SUBADDR << 8) Or (LTC3351_CTL_HOTSWAP_DISABLE_SIZE - 1 << 8)

    Private Const LTC3351_CTL_FORCE_BOOST_OFF_SUBADDR As Byte = (&H0)
    Private Const LTC3351_CTL_FORCE_BOOST_OFF_SIZE As Byte = (&H1)
    Private Const LTC3351_CTL_FORCE_BOOST_OFF_OFFSET As Byte = (&H6)
    Private Const LTC3351_CTL_FORCE_BOOST_OFF_MASK As UShort = &H40
    Public Const LTC3351_CTL_FORCE_BOOST_OFF As UShort = (CUShort(LTC3351_CTL_FORCE_BOOST_OFF_OFFSET) << 12) Or (LTC3351_CTL_FORCE_BOOST_OFF_SUBADDR << 8) Or (LTC3351_CTL_FORCE_BOOST_OFF_SIZE - 1 << 8)

    Private Const LTC3351_CTL_FORCE_CHARGER_OFF_SUBADDR As Byte = (&H0)
    Private Const LTC3351_CTL_FORCE_CHARGER_OFF_SIZE As Byte = (&H1)
    Private Const LTC3351_CTL_FORCE_CHARGER_OFF_OFFSET As Byte = (&H7)
    Private Const LTC3351_CTL_FORCE_CHARGER_OFF_MASK As UShort = &H80
    Public Const LTC3351_CTL_FORCE_CHARGER_OFF As UShort = (CUShort(LTC3351_CTL_FORCE_CHARGER_OFF_OFFSET) << 12) Or (LTC3351_CTL_FORCE_CHARGER_OFF_SUBADDR << 8) Or (LTC3351_CTL_FORCE_CHARGER_OFF_SIZE - 1 << 8)

    ''' <summary>
    ''' FORCE_ITST_ON at bit 8 is the first control field above the register's low byte. Its
    ''' descriptor is &amp;H8000, and the command code is still &amp;H00 even though the
    ''' descriptor's top bit is set, because get_subaddr looks only at the descriptor's low byte.
    ''' </summary>
    Private Const LTC3351_CTL_FORCE_ITST_ON_SUBADDR As Byte = (&H0)
    Private Const LTC3351_CTL_FORCE_ITST_ON_SIZE As Byte = (&H1)
    Private Const LTC3351_CTL_FORCE_ITST_ON_OFFSET As Byte = (&H8)
    Private Const LTC3351_CTL_FORCE_ITST_ON_MASK As UShort = &H100
    Public Const LTC3351_CTL_FORCE_ITST_ON As UShort = (CUShort(LTC3351_CTL_FORCE_ITST_ON_OFFSET) << 12) Or (LTC3351_CTL_FORCE_ITST_ON_SUBADDR << 8) Or (LTC3351_CTL_FORCE_ITST_ON_SIZE - 1 << 8)

    ''' <summary>
    ''' Bit 10. Bit 9 of the control register is skipped and has no field here.
    ''' </summary>
    Private Const LTC3351_CTL_DISABLE_BALANCER_SUBADDR As Byte = (&H0)
    ''' <summary>
    ''' Offset &amp;HA is bit 10, so the descriptor is &amp;HA000. get_mask builds &amp;H1 &lt;&lt;
    ''' 10 = &amp;H400, the same value as the MASK constant below.
    ''' </summary>
    Private Const LTC3351_CTL_DISABLE_BALANCER_SIZE As Byte = (&H1)
    Private Const LTC3351_CTL_DISABLE_BALANCER_OFFSET As Byte = (&HA)
    Private Const LTC3351_CTL_DISABLE_BALANCER_MASK As UShort = &H400
    Public Const LTC3351_CTL_DISABLE_BALANCER As UShort = (CUShort(LTC3351_CTL_DISABLE_BALANCER_OFFSET) << 12) Or (LTC3351_CTL_DISABLE_BALANCER_SUBADDR << 8) Or (LTC3351_CTL_DISABLE_BALANCER_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H01. The whole-register descriptor is &amp;H01 Or &amp;HF00 = &amp;H0F01,
    ''' which decodes to width 16 at bit 0. Reads through it return all 16 mask bits, and a
    ''' read-modify-write through it replaces all of them with the data given.
    ''' </summary>
    Private Const LTC3351_ALARM_MASK_REG_SUBADDR As Byte = (&H1)
    ''' <summary>
    ''' Every field in this mask register sits at the same bit as the like-named field of the alarm
    ''' register at &amp;H23. For example, ESR_HI is bit 15 in both.
    ''' </summary>
    Public Const LTC3351_ALARM_MASK_REG As UShort = (LTC3351_ALARM_MASK_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' The first alarm-mask field is at bit 0 of &amp;H01, so its descriptor is just &amp;H0001:
    ''' command code &amp;H01, width-minus-one 0 and offset 0. The matching alarm flag at &amp;H23
    ''' has descriptor &amp;H0023, so the two differ only in the low byte.
    ''' </summary>
    Private Const LTC3351_MASK_ALARM_GPI_UV_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_GPI_UV_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_GPI_UV_OFFSET As Byte = (&H0)
    Private Const LTC3351_MASK_ALARM_GPI_UV_MASK As UShort = &H1
    Public Const LTC3351_MASK_ALARM_GPI_UV As UShort = (LTC3351_MASK_ALARM_GPI_UV_OFFSET << 12) Or (LTC3351_MASK_ALARM_GPI_UV_SUBADDR << 8) Or (LTC3351_MASK_ALARM_GPI_UV_SIZE - 1 << 8)

    Private Const LTC3351_MASK_ALARM_GPI_OV_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_GPI_OV_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_GPI_OV_OFFSET As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_GPI_OV_MASK As UShort = &H2
    ''' <summary>
    ''' From bit 1 upward the offset is cast to UShort before the shift. For GPI_OV: CUShort(1)
    ''' &lt;&lt; 12 = &amp;H1000, Or &amp;H01 gives &amp;H1001.
    ''' </summary>
    Public Const LTC3351_MASK_ALARM_GPI_OV As UShort = (CUShort(LTC3351_MASK_ALARM_GPI_OV_OFFSET) << 12) Or (LTC3351_MASK_ALARM_GPI_OV_SUBADDR << 8) Or (LTC3351_MASK_ALARM_GPI_OV_SIZE - 1 << 8)

    Private Const LTC3351_MASK_ALARM_VIN_UV_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_VIN_UV_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_VIN_UV_OFFSET As Byte = (&H2)
    Private Const LTC3351_MASK_ALARM_VIN_UV_MASK As UShort = &H4
    Public Const LTC3351_MASK_ALARM_VIN_UV As UShort = (CUShort(LTC3351_MASK_ALARM_VIN_UV_OFFSET) << 12) Or (LTC3351_MASK_ALARM_VIN_UV_SUBADDR << 8) Or (LTC3351_MASK_ALARM_VIN_UV_SIZE - 1 << 8)

    Private Const LTC3351_MASK_ALARM_VIN_OV_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_VIN_OV_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_VIN_OV_OFFSET As Byte = (&H3)
    Private Const LTC3351_MASK_ALARM_VIN_OV_MASK As UShort = &H8
    Public Const LTC3351_MASK_ALARM_VIN_OV As UShort = (CUShort(LTC3351_MASK_ALARM_VIN_OV_OFFSET) << 12) Or (LTC3351_MASK_ALARM_VIN_OV_SUBADDR << 8) Or (LTC3351_MASK_ALARM_VIN_OV_SIZE - 1 << 8)

    ''' <summary>
    ''' VCAP_UV and VCAP_OV occupy bits 4 and 5 of the mask register, with descriptors &amp;H4001
    ''' and &amp;H5001. Changing both takes either two read-modify-write calls, each with its own
    ''' read, or one write through &amp;H0F01 with both bits already set in the value.
    ''' </summary>
    Private Const LTC3351_MASK_ALARM_VCAP_UV_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_VCAP_UV_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_VCAP_UV_OFFSET As Byte = (&H4)
    Private Const LTC3351_MASK_ALARM_VCAP_UV_MASK As UShort = &H10
    Public Const LTC3351_MASK_ALARM_VCAP_UV As UShort = (CUShort(LTC3351_MASK_ALARM_VCAP_UV_OFFSET) << 12) Or (LTC3351_MASK_ALARM_VCAP_UV_SUBADDR << 8) Or (LTC3351_MASK_ALARM_VCAP_UV_SIZE - 1 << 8)

    Private Const LTC3351_MASK_ALARM_VCAP_OV_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_VCAP_OV_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_VCAP_OV_OFFSET As Byte = (&H5)
    Private Const LTC3351_MASK_ALARM_VCAP_OV_MASK As UShort = &H20
    Public Const LTC3351_MASK_ALARM_VCAP_OV As UShort = (CUShort(LTC3351_MASK_ALARM_VCAP_OV_OFFSET) << 12) Or (LTC3351_MASK_ALARM_VCAP_OV_SUBADDR << 8) Or (LTC3351_MASK_ALARM_VCAP_OV_SIZE - 1 << 8)

    Private Const LTC3351_MASK_ALARM_VOUT_UV_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_VOUT_UV_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_VOUT_UV_OFFSET As Byte = (&H6)
    Private Const LTC3351_MASK_ALARM_VOUT_UV_MASK As UShort = &H40
    Public Const LTC3351_MASK_ALARM_VOUT_UV As UShort = (CUShort(LTC3351_MASK_ALARM_VOUT_UV_OFFSET) << 12) Or (LTC3351_MASK_ALARM_VOUT_UV_SUBADDR << 8) Or (LTC3351_MASK_ALARM_VOUT_UV_SIZE - 1 << 8)

    Private Const LTC3351_MASK_ALARM_VOUT_OV_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_VOUT_OV_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_VOUT_OV_OFFSET As Byte = (&H7)
    Private Const LTC3351_MASK_ALARM_VOUT_OV_MASK As UShort = &H80
    Public Const LTC3351_MASK_ALARM_VOUT_OV As UShort = (CUShort(LTC3351_MASK_ALARM_VOUT_OV_OFFSET) << 12) Or (LTC3351_MASK_ALARM_VOUT_OV_SUBADDR << 8) Or (LTC3351_MASK_ALARM_VOUT_OV_SIZE - 1 << 8)

    ''' <summary>
    ''' DTEMP_COLD is at bit 8, above the low byte of the register value. Reading it with descriptor
    ''' &amp;H8001 masks with &amp;H100 and shifts right by 8, which gives 0 or 1.
    ''' </summary>
    Private Const LTC3351_MASK_ALARM_DTEMP_COLD_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_DTEMP_COLD_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_DTEMP_COLD_OFFSET As Byte = (&H8)
    Private Const LTC3351_MASK_ALARM_DTEMP_COLD_MASK As UShort = &H100
    Public Const LTC3351_MASK_ALARM_DTEMP_COLD As UShort = (CUShort(LTC3351_MASK_ALARM_DTEMP_COLD_OFFSET) << 12) Or (LTC3351_MASK_ALARM_DTEMP_COLD_SUBADDR << 8) Or (LTC3351_MASK_ALARM_DTEMP_COLD_SIZE - 1 << 8)

    Private Const LTC3351_MASK_ALARM_DTEMP_HOT_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_DTEMP_HOT_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_DTEMP_HOT_OFFSET As Byte = (&H9)
    Private Const LTC3351_MASK_ALARM_DTEMP_HOT_MASK As UShort = &H200
    Public Const LTC3351_MASK_ALARM_DTEMP_HOT As UShort = (CUShort(LTC3351_MASK_ALARM_DTEMP_HOT_OFFSET) << 12) Or (LTC3351_MASK_ALARM_DTEMP_HOT_SUBADDR << 8) Or (LTC3351_MASK_ALARM_DTEMP_HOT_SIZE - 1 << 8)

    Private Const LTC3351_MASK_ALARM_ICHG_UC_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_ICHG_UC_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_ICHG_UC_OFFSET As Byte = (&HA)
    Private Const LTC3351_MASK_ALARM_ICHG_UC_MASK As UShort = &H400
    Public Const LTC3351_MASK_ALARM_ICHG_UC As UShort = (CUShort(LTC3351_MASK_ALARM_ICHG_UC_OFFSET) << 12) Or (LTC3351_MASK_ALARM_ICHG_UC_SUBADDR << 8) Or (LTC3351_MASK_ALARM_ICHG_UC_SIZE - 1 << 8)

    ''' <summary>
    ''' IIN_OC at bit 11 (&amp;HB) has descriptor &amp;HB001 and mask &amp;H800.
    ''' </summary>
    Private Const LTC3351_MASK_ALARM_IIN_OC_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_IIN_OC_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_IIN_OC_OFFSET As Byte = (&HB)
    Private Const LTC3351_MASK_ALARM_IIN_OC_MASK As UShort = &H800
    Public Const LTC3351_MASK_ALARM_IIN_OC As UShort = (CUShort(LTC3351_MASK_ALARM_IIN_OC_OFFSET) << 12) Or (LTC3351_MASK_ALARM_IIN_OC_SUBADDR << 8) Or (LTC3351_MASK_ALARM_IIN_OC_SIZE - 1 << 8)

    Private Const LTC3351_MASK_ALARM_CAP_UV_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_CAP_UV_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_CAP_UV_OFFSET As Byte = (&HC)
    Private Const LTC3351_MASK_ALARM_CAP_UV_MASK As UShort = &H1000
    Public Const LTC3351_MASK_ALARM_CAP_UV As UShort = (CUShort(LTC3351_MASK_ALARM_CAP_UV_OFFSET) << 12) Or (LTC3351_MASK_ALARM_CAP_UV_SUBADDR << 8) Or (LTC3351_MASK_ALARM_CAP_UV_SIZE - 1 << 8)

    Private Const LTC3351_MASK_ALARM_CAP_OV_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_CAP_OV_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_CAP_OV_OFFSET As Byte = (&HD)
    Private Const LTC3351_MASK_ALARM_CAP_OV_MASK As UShort = &H2000
    Public Const LTC3351_MASK_ALARM_CAP_OV As UShort = (CUShort(LTC3351_MASK_ALARM_CAP_OV_OFFSET) << 12) Or (LTC3351_MASK_ALARM_CAP_OV_SUBADDR << 8) Or (LTC3351_MASK_ALARM_CAP_OV_SIZE - 1 << 8)

    Private Const LTC3351_MASK_ALARM_CAP_LO_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_CAP_LO_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_CAP_LO_OFFSET As Byte = (&HE)
    Private Const LTC3351_MASK_ALARM_CAP_LO_MASK As UShort = &H4000
    Public Const LTC3351_MASK_ALARM_CAP_LO As UShort = (CUShort(LTC3351_MASK_ALARM_CAP_LO_OFFSET) << 12) Or (LTC3351_MASK_ALARM_CAP_LO_SUBADDR << 8) Or (LTC3351_MASK_ALARM_CAP_LO_SIZE - 1 << 8)

    ''' <summary>
    ''' ESR_HI is the top bit. Its descriptor is CUShort(15) &lt;&lt; 12 = &amp;HF000, Or &amp;H01 =
    ''' &amp;HF001. get_mask starts from &amp;H1US &lt;&lt; 15 = &amp;H8000, and with width 1 its
    ''' loop does not run, so the mask stays &amp;H8000.
    ''' </summary>
    Private Const LTC3351_MASK_ALARM_ESR_HI_SUBADDR As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_ESR_HI_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_ALARM_ESR_HI_OFFSET As Byte = (&HF)
    Private Const LTC3351_MASK_ALARM_ESR_HI_MASK As UShort = &H8000
    Public Const LTC3351_MASK_ALARM_ESR_HI As UShort = (CUShort(LTC3351_MASK_ALARM_ESR_HI_OFFSET) << 12) Or (LTC3351_MASK_ALARM_ESR_HI_SUBADDR << 8) Or (LTC3351_MASK_ALARM_ESR_HI_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H02, with whole-register descriptor &amp;H0F02. Bits 1, 6 and 15 have no
    ''' field descriptor here, so among the descriptors in this class only &amp;H0F02 reads or
    ''' writes them.
    ''' </summary>
    Private Const LTC3351_MONITOR_STATUS_MASK_REG_SUBADDR As Byte = (&H2)
    ''' <summary>
    ''' Covers the monitor status bits at &amp;H24 except bits 1 (CAPESR_SCHEDULED), 6
    ''' (BOOST_SHUTDOWN) and 15 (RESET), which have no mask field here. Every other field keeps the
    ''' same bit as its status counterpart.
    ''' </summary>
    Public Const LTC3351_MONITOR_STATUS_MASK_REG As UShort = (LTC3351_MONITOR_STATUS_MASK_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' MEAS_ACTIVE at bit 0 of &amp;H02 has descriptor &amp;H0002, the command code alone. Its
    ''' status counterpart at &amp;H24 is &amp;H0024.
    ''' </summary>
    Private Const LTC3351_MASK_MON_MEAS_ACTIVE_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_MEAS_ACTIVE_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_MEAS_ACTIVE_OFFSET As Byte = (&H0)
    Private Const LTC3351_MASK_MON_MEAS_ACTIVE_MASK As UShort = &H1
    ''' <summary>
    ''' Bit 0. Bit 1 is skipped in this mask register, although the status register at &amp;H24 uses
    ''' it.
    ''' </summary>
    Public Const LTC3351_MASK_MON_MEAS_ACTIVE As UShort = (LTC3351_MASK_MON_MEAS_ACTIVE_OFFSET << 12) Or (LTC3351_MASK_MON_MEAS_ACTIVE_SUBADDR << 8) Or (LTC3351_MASK_MON_MEAS_ACTIVE_SIZE - 1 << 8)

    ''' <summary>
    ''' CAPESR_PENDING at bit 2 has descriptor &amp;H2002. It has the same starting bit and width as
    ''' MON_CAPESR_PENDING (&amp;H2024), so both read back through the same mask &amp;H4 and shift
    ''' of 2.
    ''' </summary>
    Private Const LTC3351_MASK_MON_CAPESR_PENDING_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_CAPESR_PENDING_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_CAPESR_PENDING_OFFSET As Byte = (&H2)
    Private Const LTC3351_MASK_MON_CAPESR_PENDING_MASK As UShort = &H4
    Public Const LTC3351_MASK_MON_CAPESR_PENDING As UShort = (CUShort(LTC3351_MASK_MON_CAPESR_PENDING_OFFSET) << 12) Or (LTC3351_MASK_MON_CAPESR_PENDING_SUBADDR << 8) Or (LTC3351_MASK_MON_CAPESR_PENDING_SIZE - 1 << 8)

    Private Const LTC3351_MASK_MON_CAP_DONE_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_CAP_DONE_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_CAP_DONE_OFFSET As Byte = (&H3)
    Private Const LTC3351_MASK_MON_CAP_DONE_MASK As UShort = &H8
    Public Const LTC3351_MASK_MON_CAP_DONE As UShort = (CUShort(LTC3351_MASK_MON_CAP_DONE_OFFSET) << 12) Or (LTC3351_MASK_MON_CAP_DONE_SUBADDR << 8) Or (LTC3351_MASK_MON_CAP_DONE_SIZE - 1 << 8)

    Private Const LTC3351_MASK_MON_ESR_DONE_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_ESR_DONE_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_ESR_DONE_OFFSET As Byte = (&H4)
    Private Const LTC3351_MASK_MON_ESR_DONE_MASK As UShort = &H10
    Public Const LTC3351_MASK_MON_ESR_DONE As UShort = (CUShort(LTC3351_MASK_MON_ESR_DONE_OFFSET) << 12) Or (LTC3351_MASK_MON_ESR_DONE_SUBADDR << 8) Or (LTC3351_MASK_MON_ESR_DONE_SIZE - 1 << 8)

    Private Const LTC3351_MASK_MON_MEAS_FAILED_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_MEAS_FAILED_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_MEAS_FAILED_OFFSET As Byte = (&H5)
    Private Const LTC3351_MASK_MON_MEAS_FAILED_MASK As UShort = &H20
    Public Const LTC3351_MASK_MON_MEAS_FAILED As UShort = (CUShort(LTC3351_MASK_MON_MEAS_FAILED_OFFSET) << 12) Or (LTC3351_MASK_MON_MEAS_FAILED_SUBADDR << 8) Or (LTC3351_MASK_MON_MEAS_FAILED_SIZE - 1 << 8)

    ''' <summary>
    ''' DISABLE_CHARGER at bit 7 has descriptor &amp;H7002 and mask &amp;H80. The step from offset 5
    ''' to offset 7 leaves bit 6 out of every field descriptor for this register.
    ''' </summary>
    Private Const LTC3351_MASK_MON_DISABLE_CHARGER_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_DISABLE_CHARGER_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_DISABLE_CHARGER_OFFSET As Byte = (&H7)
    Private Const LTC3351_MASK_MON_DISABLE_CHARGER_MASK As UShort = &H80
    ''' <summary>
    ''' Bit 7. Bit 6 is skipped here, although the status register uses it for BOOST_SHUTDOWN.
    ''' </summary>
    Public Const LTC3351_MASK_MON_DISABLE_CHARGER As UShort = (CUShort(LTC3351_MASK_MON_DISABLE_CHARGER_OFFSET) << 12) Or (LTC3351_MASK_MON_DISABLE_CHARGER_SUBADDR << 8) Or (LTC3351_MASK_MON_DISABLE_CHARGER_SIZE - 1 << 8)

    Private Const LTC3351_MASK_MON_CAP_MEAS_ACTIVE_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_CAP_MEAS_ACTIVE_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_CAP_MEAS_ACTIVE_OFFSET As Byte = (&H8)
    Private Const LTC3351_MASK_MON_CAP_MEAS_ACTIVE_MASK As UShort = &H100
    Public Const LTC3351_MASK_MON_CAP_MEAS_ACTIVE As UShort = (CUShort(LTC3351_MASK_MON_CAP_MEAS_ACTIVE_OFFSET) << 12) Or (LTC3351_MASK_MON_CAP_MEAS_ACTIVE_SUBADDR << 8) Or (LTC3351_MASK_MON_CAP_MEAS_ACTIVE_SIZE - 1 << 8)

    Private Const LTC3351_MASK_MON_ESR_MEAS_ACTIVE_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_ESR_MEAS_ACTIVE_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_ESR_MEAS_ACTIVE_OFFSET As Byte = (&H9)
    Private Const LTC3351_MASK_MON_ESR_MEAS_ACTIVE_MASK As UShort = &H200
    Public Const LTC3351_MASK_MON_ESR_MEAS_ACTIVE As UShort = (CUShort(LTC3351_MASK_MON_ESR_MEAS_ACTIVE_OFFSET) << 12) Or (LTC3351_MASK_MON_ESR_MEAS_ACTIVE_SUBADDR << 8) Or (LTC3351_MASK_MON_ESR_MEAS_ACTIVE_SIZE - 1 << 8)

    ''' <summary>
    ''' POWER_FAILED (bit 10, &amp;HA002) and POWER_RETURNED (bit 11, &amp;HB002) are separate
    ''' one-bit fields. Setting one with LTC3351_read_modify_write_register writes the other back as
    ''' it was just read.
    ''' </summary>
    Private Const LTC3351_MASK_MON_POWER_FAILED_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_POWER_FAILED_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_POWER_FAILED_OFFSET As Byte = (&HA)
    Private Const LTC3351_MASK_MON_POWER_FAILED_MASK As UShort = &H400
    Public Const LTC3351_MASK_MON_POWER_FAILED As UShort = (CUShort(LTC3351_MASK_MON_POWER_FAILED_OFFSET) << 12) Or (LTC3351_MASK_MON_POWER_FAILED_SUBADDR << 8) Or (LTC3351_MASK_MON_POWER_FAILED_SIZE - 1 << 8)

    Private Const LTC3351_MASK_MON_POWER_RETURNED_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_POWER_RETURNED_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_POWER_RETURNED_OFFSET As Byte = (&HB)
    Private Const LTC3351_MASK_MON_POWER_RETURNED_MASK As UShort = &H800
    Public Const LTC3351_MASK_MON_POWER_RETURNED As UShort = (CUShort(LTC3351_MASK_MON_POWER_RETURNED_OFFSET) << 12) Or (LTC3351_MASK_MON_POWER_RETURNED_SUBADDR << 8) Or (LTC3351_MASK_MON_POWER_RETURNED_SIZE - 1 << 8)

    Private Const LTC3351_MASK_MON_BALANCING_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_BALANCING_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_BALANCING_OFFSET As Byte = (&HC)
    Private Const LTC3351_MASK_MON_BALANCING_MASK As UShort = &H1000
    Public Const LTC3351_MASK_MON_BALANCING As UShort = (CUShort(LTC3351_MASK_MON_BALANCING_OFFSET) << 12) Or (LTC3351_MASK_MON_BALANCING_SUBADDR << 8) Or (LTC3351_MASK_MON_BALANCING_SIZE - 1 << 8)

    Private Const LTC3351_MASK_MON_SHUNTING_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_SHUNTING_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_SHUNTING_OFFSET As Byte = (&HD)
    Private Const LTC3351_MASK_MON_SHUNTING_MASK As UShort = &H2000
    Public Const LTC3351_MASK_MON_SHUNTING As UShort = (CUShort(LTC3351_MASK_MON_SHUNTING_OFFSET) << 12) Or (LTC3351_MASK_MON_SHUNTING_SUBADDR << 8) Or (LTC3351_MASK_MON_SHUNTING_SIZE - 1 << 8)

    ''' <summary>
    ''' CAP_PRECHARGE at bit 14 is the highest field of this mask register, with descriptor
    ''' &amp;HE002 and mask &amp;H4000. Bit 15 is outside every field descriptor for &amp;H02.
    ''' </summary>
    Private Const LTC3351_MASK_MON_CAP_PRECHARGE_SUBADDR As Byte = (&H2)
    Private Const LTC3351_MASK_MON_CAP_PRECHARGE_SIZE As Byte = (&H1)
    Private Const LTC3351_MASK_MON_CAP_PRECHARGE_OFFSET As Byte = (&HE)
    Private Const LTC3351_MASK_MON_CAP_PRECHARGE_MASK As UShort = &H4000
    Public Const LTC3351_MASK_MON_CAP_PRECHARGE As UShort = (CUShort(LTC3351_MASK_MON_CAP_PRECHARGE_OFFSET) << 12) Or (LTC3351_MASK_MON_CAP_PRECHARGE_SUBADDR << 8) Or (LTC3351_MASK_MON_CAP_PRECHARGE_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H03, with whole-register descriptor &amp;H0F03. A write through it sends
    ''' all 16 bits, including those above the 4-bit DAC field.
    ''' </summary>
    Private Const LTC3351_VCAPFB_DAC_REG_SUBADDR As Byte = (&H3)
    ''' <summary>
    ''' Command code &amp;H3. No register with command code &amp;H4 is defined in this map.
    ''' </summary>
    Public Const LTC3351_VCAPFB_DAC_REG As UShort = (LTC3351_VCAPFB_DAC_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' This is one of two fields in this map that are wider than one bit but narrower than their
    ''' register. The other is NUM_CAPS at &amp;HED.
    ''' </summary>
    Private Const LTC3351_VCAPFB_DAC_SUBADDR As Byte = (&H3)
    ''' <summary>
    ''' Width 4 is stored in the descriptor as 4 - 1 = 3 in bits 8-11, so the descriptor is
    ''' &amp;H0003 Or &amp;H0300 = &amp;H0303. get_size reads the 3 back and adds 1.
    ''' </summary>
    Private Const LTC3351_VCAPFB_DAC_SIZE As Byte = (&H4)
    Private Const LTC3351_VCAPFB_DAC_OFFSET As Byte = (&H0)
    ''' <summary>
    ''' For this field get_mask starts at &amp;H1 and runs its loop three times, giving &amp;H1,
    ''' &amp;H3, &amp;H7 and then &amp;HF.
    ''' </summary>
    Private Const LTC3351_VCAPFB_DAC_MASK As UShort = &HF
    ''' <summary>
    ''' Four-bit field at bits 0-3, so it holds 0 to 15. With LTC3351_read_modify_write_register,
    ''' any value above 15 sets bits 4 and up of the register, because the data is shifted but never
    ''' masked to the field width.
    ''' </summary>
    Public Const LTC3351_VCAPFB_DAC As UShort = (LTC3351_VCAPFB_DAC_OFFSET << 12) Or (LTC3351_VCAPFB_DAC_SUBADDR << 8) Or (LTC3351_VCAPFB_DAC_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H05, with whole-register descriptor &amp;H0F05.
    ''' </summary>
    Private Const LTC3351_VSHUNT_REG_SUBADDR As Byte = (&H5)
    ''' <summary>
    ''' The register and its only field both span all 16 bits. Reading through either descriptor
    ''' returns the raw register value.
    ''' </summary>
    Public Const LTC3351_VSHUNT_REG As UShort = (LTC3351_VSHUNT_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' The field descriptor is built from a separate set of constants but comes out equal to the
    ''' register descriptor: 0 &lt;&lt; 12 Or &amp;H05 Or (16 - 1 &lt;&lt; 8) = &amp;H0F05. Either
    ''' name can be passed to the access methods with the same result.
    ''' </summary>
    Private Const LTC3351_VSHUNT_SUBADDR As Byte = (&H5)
    Private Const LTC3351_VSHUNT_SIZE As Byte = (&H10)
    Private Const LTC3351_VSHUNT_OFFSET As Byte = (&H0)
    ''' <summary>
    ''' &amp;HFFFF is what get_mask builds for width 16 at bit 0. It starts from &amp;H1, and each
    ''' of the fifteen loop passes adds one higher bit.
    ''' </summary>
    Private Const LTC3351_VSHUNT_MASK As UShort = &HFFFF
    Public Const LTC3351_VSHUNT As UShort = (LTC3351_VSHUNT_OFFSET << 12) Or (LTC3351_VSHUNT_SUBADDR << 8) Or (LTC3351_VSHUNT_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H06, with whole-register descriptor &amp;H0F06. Bit 0 and bits 12-15 fall
    ''' outside every field here, so only this descriptor reaches them.
    ''' </summary>
    Private Const LTC3351_ADC_VIN_CH_EN_REG_SUBADDR As Byte = (&H6)
    ''' <summary>
    ''' Channel enables for one ADC scan. The field at bit n here sits at the same bit as its
    ''' counterpart in the register at &amp;H7: ICHG at bit 1 through VCAP4 at bit 11. Bit 0 has no
    ''' field in either register.
    ''' </summary>
    Public Const LTC3351_ADC_VIN_CH_EN_REG As UShort = (LTC3351_ADC_VIN_CH_EN_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' ICHG_EN at bit 1 has descriptor &amp;H1006. Turning it on with
    ''' LTC3351_read_modify_write_register while the register reads &amp;H0F00 writes &amp;H0F00 Or
    ''' &amp;H2 = &amp;H0F02.
    ''' </summary>
    Private Const LTC3351_ADC_VIN_ICHG_EN_SUBADDR As Byte = (&H6)
    Private Const LTC3351_ADC_VIN_ICHG_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_VIN_ICHG_EN_OFFSET As Byte = (&H1)
    Private Const LTC3351_ADC_VIN_ICHG_EN_MASK As UShort = &H2
    Public Const LTC3351_ADC_VIN_ICHG_EN As UShort = (CUShort(LTC3351_ADC_VIN_ICHG_EN_OFFSET) << 12) Or (LTC3351_ADC_VIN_ICHG_EN_SUBADDR << 8) Or (LTC3351_ADC_VIN_ICHG_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_VIN_DTEMP_EN_SUBADDR As Byte = (&H6)
    Private Const LTC3351_ADC_VIN_DTEMP_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_VIN_DTEMP_EN_OFFSET As Byte = (&H2)
    Private Const LTC3351_ADC_VIN_DTEMP_EN_MASK As UShort = &H4
    Public Const LTC3351_ADC_VIN_DTEMP_EN As UShort = (CUShort(LTC3351_ADC_VIN_DTEMP_EN_OFFSET) << 12) Or (LTC3351_ADC_VIN_DTEMP_EN_SUBADDR << 8) Or (LTC3351_ADC_VIN_DTEMP_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_VIN_GPI_EN_SUBADDR As Byte = (&H6)
    Private Const LTC3351_ADC_VIN_GPI_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_VIN_GPI_EN_OFFSET As Byte = (&H3)
    Private Const LTC3351_ADC_VIN_GPI_EN_MASK As UShort = &H8
    Public Const LTC3351_ADC_VIN_GPI_EN As UShort = (CUShort(LTC3351_ADC_VIN_GPI_EN_OFFSET) << 12) Or (LTC3351_ADC_VIN_GPI_EN_SUBADDR << 8) Or (LTC3351_ADC_VIN_GPI_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_VIN_IIN_EN_SUBADDR As Byte = (&H6)
    Private Const LTC3351_ADC_VIN_IIN_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_VIN_IIN_EN_OFFSET As Byte = (&H4)
    Private Const LTC3351_ADC_VIN_IIN_EN_MASK As UShort = &H10
    Public Const LTC3351_ADC_VIN_IIN_EN As UShort = (CUShort(LTC3351_ADC_VIN_IIN_EN_OFFSET) << 12) Or (LTC3351_ADC_VIN_IIN_EN_SUBADDR << 8) Or (LTC3351_ADC_VIN_IIN_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_VIN_VOUT_EN_SUBADDR As Byte = (&H6)
    Private Const LTC3351_ADC_VIN_VOUT_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_VIN_VOUT_EN_OFFSET As Byte = (&H5)
    Private Const LTC3351_ADC_VIN_VOUT_EN_MASK As UShort = &H20
    Public Const LTC3351_ADC_VIN_VOUT_EN As UShort = (CUShort(LTC3351_ADC_VIN_VOUT_EN_OFFSET) << 12) Or (LTC3351_ADC_VIN_VOUT_EN_SUBADDR << 8) Or (LTC3351_ADC_VIN_VOUT_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_VIN_VCAP_EN_SUBADDR As Byte = (&H6)
    Private Const LTC3351_ADC_VIN_VCAP_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_VIN_VCAP_EN_OFFSET As Byte = (&H6)
    Private Const LTC3351_ADC_VIN_VCAP_EN_MASK As UShort = &H40
    Public Const LTC3351_ADC_VIN_VCAP_EN As UShort = (CUShort(LTC3351_ADC_VIN_VCAP_EN_OFFSET) << 12) Or (LTC3351_ADC_VIN_VCAP_EN_SUBADDR << 8) Or (LTC3351_ADC_VIN_VCAP_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_VIN_VIN_EN_SUBADDR As Byte = (&H6)
    Private Const LTC3351_ADC_VIN_VIN_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_VIN_VIN_EN_OFFSET As Byte = (&H7)
    Private Const LTC3351_ADC_VIN_VIN_EN_MASK As UShort = &H80
    Public Const LTC3351_ADC_VIN_VIN_EN As UShort = (CUShort(LTC3351_ADC_VIN_VIN_EN_OFFSET) << 12) Or (LTC3351_ADC_VIN_VIN_EN_SUBADDR << 8) Or (LTC3351_ADC_VIN_VIN_EN_SIZE - 1 << 8)

    ''' <summary>
    ''' VCAP1_EN to VCAP4_EN take bits 8 to 11, one per capacitor, with VCAPn_EN at bit 7 + n. For
    ''' example, VCAP3_EN is bit 10, with descriptor &amp;HA006.
    ''' </summary>
    Private Const LTC3351_ADC_VIN_VCAP1_EN_SUBADDR As Byte = (&H6)
    Private Const LTC3351_ADC_VIN_VCAP1_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_VIN_VCAP1_EN_OFFSET As Byte = (&H8)
    Private Const LTC3351_ADC_VIN_VCAP1_EN_MASK As UShort = &H100
    Public Const LTC3351_ADC_VIN_VCAP1_EN As UShort = (CUShort(LTC3351_ADC_VIN_VCAP1_EN_OFFSET) << 12) Or (LTC3351_ADC_VIN_VCAP1_EN_SUBADDR << 8) Or (LTC3351_ADC_VIN_VCAP1_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_VIN_VCAP2_EN_SUBADDR As Byte = (&H6)
    Private Const LTC3351_ADC_VIN_VCAP2_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_VIN_VCAP2_EN_OFFSET As Byte = (&H9)
    Private Const LTC3351_ADC_VIN_VCAP2_EN_MASK As UShort = &H200
    Public Const LTC3351_ADC_VIN_VCAP2_EN As UShort = (CUShort(LTC3351_ADC_VIN_VCAP2_EN_OFFSET) << 12) Or (LTC3351_ADC_VIN_VCAP2_EN_SUBADDR << 8) Or (LTC3351_ADC_VIN_VCAP2_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_VIN_VCAP3_EN_SUBADDR As Byte = (&H6)
    Private Const LTC3351_ADC_VIN_VCAP3_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_VIN_VCAP3_EN_OFFSET As Byte = (&HA)
    Private Const LTC3351_ADC_VIN_VCAP3_EN_MASK As UShort = &H400
    Public Const LTC3351_ADC_VIN_VCAP3_EN As UShort = (CUShort(LTC3351_ADC_VIN_VCAP3_EN_OFFSET) << 12) Or (LTC3351_ADC_VIN_VCAP3_EN_SUBADDR << 8) Or (LTC3351_ADC_VIN_VCAP3_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_VIN_VCAP4_EN_SUBADDR As Byte = (&H6)
    Private Const LTC3351_ADC_VIN_VCAP4_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_VIN_VCAP4_EN_OFFSET As Byte = (&HB)
    Private Const LTC3351_ADC_VIN_VCAP4_EN_MASK As UShort = &H800
    Public Const LTC3351_ADC_VIN_VCAP4_EN As UShort = (CUShort(LTC3351_ADC_VIN_VCAP4_EN_OFFSET) << 12) Or (LTC3351_ADC_VIN_VCAP4_EN_SUBADDR << 8) Or (LTC3351_ADC_VIN_VCAP4_EN_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H07, with whole-register descriptor &amp;H0F07. Because the layout matches
    ''' &amp;H06, a value read from one register through its whole-register descriptor sets the same
    ''' bits when written to the other through its own.
    ''' </summary>
    Private Const LTC3351_ADC_BACKUP_CH_EN_REG_SUBADDR As Byte = (&H7)
    ''' <summary>
    ''' Same bit layout as the register at &amp;H6, field for field.
    ''' </summary>
    Public Const LTC3351_ADC_BACKUP_CH_EN_REG As UShort = (LTC3351_ADC_BACKUP_CH_EN_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' Each BACKUP field descriptor differs from its VIN counterpart only in the low byte. For
    ''' example, ICHG_EN is &amp;H1007 here and &amp;H1006 at &amp;H06.
    ''' </summary>
    Private Const LTC3351_ADC_BACKUP_ICHG_EN_SUBADDR As Byte = (&H7)
    Private Const LTC3351_ADC_BACKUP_ICHG_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_BACKUP_ICHG_EN_OFFSET As Byte = (&H1)
    Private Const LTC3351_ADC_BACKUP_ICHG_EN_MASK As UShort = &H2
    Public Const LTC3351_ADC_BACKUP_ICHG_EN As UShort = (CUShort(LTC3351_ADC_BACKUP_ICHG_EN_OFFSET) << 12) Or (LTC3351_ADC_BACKUP_ICHG_EN_SUBADDR << 8) Or (LTC3351_ADC_BACKUP_ICHG_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_BACKUP_DTEMP_EN_SUBADDR As Byte = (&H7)
    Private Const LTC3351_ADC_BACKUP_DTEMP_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_BACKUP_DTEMP_EN_OFFSET As Byte = (&H2)
    Private Const LTC3351_ADC_BACKUP_DTEMP_EN_MASK As UShort = &H4
    Public Const LTC3351_ADC_BACKUP_DTEMP_EN As UShort = (CUShort(LTC3351_ADC_BACKUP_DTEMP_EN_OFFSET) << 12) Or (LTC3351_ADC_BACKUP_DTEMP_EN_SUBADDR << 8) Or (LTC3351_ADC_BACKUP_DTEMP_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_BACKUP_GPI_EN_SUBADDR As Byte = (&H7)
    Private Const LTC3351_ADC_BACKUP_GPI_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_BACKUP_GPI_EN_OFFSET As Byte = (&H3)
    Private Const LTC3351_ADC_BACKUP_GPI_EN_MASK As UShort = &H8
    Public Const LTC3351_ADC_BACKUP_GPI_EN As UShort = (CUShort(LTC3351_ADC_BACKUP_GPI_EN_OFFSET) << 12) Or (LTC3351_ADC_BACKUP_GPI_EN_SUBADDR << 8) Or (LTC3351_ADC_BACKUP_GPI_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_BACKUP_IIN_EN_SUBADDR As Byte = (&H7)
    Private Const LTC3351_ADC_BACKUP_IIN_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_BACKUP_IIN_EN_OFFSET As Byte = (&H4)
    Private Const LTC3351_ADC_BACKUP_IIN_EN_MASK As UShort = &H10
    Public Const LTC3351_ADC_BACKUP_IIN_EN As UShort = (CUShort(LTC3351_ADC_BACKUP_IIN_EN_OFFSET) << 12) Or (LTC3351_ADC_BACKUP_IIN_EN_SUBADDR << 8) Or (LTC3351_ADC_BACKUP_IIN_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_BACKUP_VOUT_EN_SUBADDR As Byte = (&H7)
    Private Const LTC3351_ADC_BACKUP_VOUT_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_BACKUP_VOUT_EN_OFFSET As Byte = (&H5)
    Private Const LTC3351_ADC_BACKUP_VOUT_EN_MASK As UShort = &H20
    Public Const LTC3351_ADC_BACKUP_VOUT_EN As UShort = (CUShort(LTC3351_ADC_BACKUP_VOUT_EN_OFFSET) << 12) Or (LTC3351_ADC_BACKUP_VOUT_EN_SUBADDR << 8) Or (LTC3351_ADC_BACKUP_VOUT_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_BACKUP_VCAP_EN_SUBADDR As Byte = (&H7)
    Private Const LTC3351_ADC_BACKUP_VCAP_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_BACKUP_VCAP_EN_OFFSET As Byte = (&H6)
    Private Const LTC3351_ADC_BACKUP_VCAP_EN_MASK As UShort = &H40
    Public Const LTC3351_ADC_BACKUP_VCAP_EN As UShort = (CUShort(LTC3351_ADC_BACKUP_VCAP_EN_OFFSET) << 12) Or (LTC3351_ADC_BACKUP_VCAP_EN_SUBADDR << 8) Or (LTC3351_ADC_BACKUP_VCAP_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_BACKUP_VIN_EN_SUBADDR As Byte = (&H7)
    Private Const LTC3351_ADC_BACKUP_VIN_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_BACKUP_VIN_EN_OFFSET As Byte = (&H7)
    Private Const LTC3351_ADC_BACKUP_VIN_EN_MASK As UShort = &H80
    Public Const LTC3351_ADC_BACKUP_VIN_EN As UShort = (CUShort(LTC3351_ADC_BACKUP_VIN_EN_OFFSET) << 12) Or (LTC3351_ADC_BACKUP_VIN_EN_SUBADDR << 8) Or (LTC3351_ADC_BACKUP_VIN_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_BACKUP_VCAP1_EN_SUBADDR As Byte = (&H7)
    Private Const LTC3351_ADC_BACKUP_VCAP1_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_BACKUP_VCAP1_EN_OFFSET As Byte = (&H8)
    Private Const LTC3351_ADC_BACKUP_VCAP1_EN_MASK As UShort = &H100
    Public Const LTC3351_ADC_BACKUP_VCAP1_EN As UShort = (CUShort(LTC3351_ADC_BACKUP_VCAP1_EN_OFFSET) << 12) Or (LTC3351_ADC_BACKUP_VCAP1_EN_SUBADDR << 8) Or (LTC3351_ADC_BACKUP_VCAP1_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_BACKUP_VCAP2_EN_SUBADDR As Byte = (&H7)
    Private Const LTC3351_ADC_BACKUP_VCAP2_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_BACKUP_VCAP2_EN_OFFSET As Byte = (&H9)
    Private Const LTC3351_ADC_BACKUP_VCAP2_EN_MASK As UShort = &H200
    Public Const LTC3351_ADC_BACKUP_VCAP2_EN As UShort = (CUShort(LTC3351_ADC_BACKUP_VCAP2_EN_OFFSET) << 12) Or (LTC3351_ADC_BACKUP_VCAP2_EN_SUBADDR << 8) Or (LTC3351_ADC_BACKUP_VCAP2_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_BACKUP_VCAP3_EN_SUBADDR As Byte = (&H7)
    Private Const LTC3351_ADC_BACKUP_VCAP3_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_BACKUP_VCAP3_EN_OFFSET As Byte = (&HA)
    Private Const LTC3351_ADC_BACKUP_VCAP3_EN_MASK As UShort = &H400
    Public Const LTC3351_ADC_BACKUP_VCAP3_EN As UShort = (CUShort(LTC3351_ADC_BACKUP_VCAP3_EN_OFFSET) << 12) Or (LTC3351_ADC_BACKUP_VCAP3_EN_SUBADDR << 8) Or (LTC3351_ADC_BACKUP_VCAP3_EN_SIZE - 1 << 8)

    Private Const LTC3351_ADC_BACKUP_VCAP4_EN_SUBADDR As Byte = (&H7)
    Private Const LTC3351_ADC_BACKUP_VCAP4_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_ADC_BACKUP_VCAP4_EN_OFFSET As Byte = (&HB)
    Private Const LTC3351_ADC_BACKUP_VCAP4_EN_MASK As UShort = &H800
    ''' <summary>
    ''' VCAP4_EN at bit 11 is the last field of this register, with descriptor &amp;HB007 and mask
    ''' &amp;H800.
    ''' </summary>
    Public Const LTC3351_ADC_BACKUP_VCAP4_EN As UShort = (CUShort(LTC3351_ADC_BACKUP_VCAP4_EN_OFFSET) << 12) Or (LTC3351_ADC_BACKUP_VCAP4_EN_SUBADDR << 8) Or (LTC3351_ADC_BACKUP_VCAP4_EN_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H08, with descriptor &amp;H0F08. LTC3351_read_modify_write_register still
    ''' reads first even on this plain-write path, and a nonzero read result stops it before any
    ''' write.
    ''' </summary>
    Private Const LTC3351_ADC_WAIT_VIN_REG_SUBADDR As Byte = (&H8)
    ''' <summary>
    ''' This and the next register are single 16-bit values. A read-modify-write through them
    ''' reduces to a plain write, because the mask is &amp;HFFFF.
    ''' </summary>
    Public Const LTC3351_ADC_WAIT_VIN_REG As UShort = (LTC3351_ADC_WAIT_VIN_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ADC_WAIT_VIN_SUBADDR As Byte = (&H8)
    Private Const LTC3351_ADC_WAIT_VIN_SIZE As Byte = (&H10)
    Private Const LTC3351_ADC_WAIT_VIN_OFFSET As Byte = (&H0)
    Private Const LTC3351_ADC_WAIT_VIN_MASK As UShort = &HFFFF
    Public Const LTC3351_ADC_WAIT_VIN As UShort = (LTC3351_ADC_WAIT_VIN_OFFSET << 12) Or (LTC3351_ADC_WAIT_VIN_SUBADDR << 8) Or (LTC3351_ADC_WAIT_VIN_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H09. The register and field descriptors for it both come out as
    ''' &amp;H0F09.
    ''' </summary>
    Private Const LTC3351_ADC_WAIT_BACKUP_REG_SUBADDR As Byte = (&H9)
    Public Const LTC3351_ADC_WAIT_BACKUP_REG As UShort = (LTC3351_ADC_WAIT_BACKUP_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ADC_WAIT_BACKUP_SUBADDR As Byte = (&H9)
    Private Const LTC3351_ADC_WAIT_BACKUP_SIZE As Byte = (&H10)
    Private Const LTC3351_ADC_WAIT_BACKUP_OFFSET As Byte = (&H0)
    Private Const LTC3351_ADC_WAIT_BACKUP_MASK As UShort = &HFFFF
    Public Const LTC3351_ADC_WAIT_BACKUP As UShort = (LTC3351_ADC_WAIT_BACKUP_OFFSET << 12) Or (LTC3351_ADC_WAIT_BACKUP_SUBADDR << 8) Or (LTC3351_ADC_WAIT_BACKUP_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H0A, the first of sixteen consecutive threshold registers, with
    ''' whole-register descriptor &amp;H0F0A.
    ''' </summary>
    Private Const LTC3351_GPI_UV_LVL_REG_SUBADDR As Byte = (&HA)
    ''' <summary>
    ''' Threshold registers run from &amp;HA to &amp;H19 in the same order as the alarm bits at
    ''' &amp;H23. The level for the alarm at bit n is at command code &amp;HA + n. For example,
    ''' ESR_HI at bit 15 gives &amp;HA + 15 = &amp;H19.
    ''' </summary>
    Public Const LTC3351_GPI_UV_LVL_REG As UShort = (LTC3351_GPI_UV_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' A read through &amp;H0F0A masks with &amp;HFFFF and shifts by 0, so the value comes back
    ''' exactly as the callback left it.
    ''' </summary>
    Private Const LTC3351_GPI_UV_LVL_SUBADDR As Byte = (&HA)
    Private Const LTC3351_GPI_UV_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_GPI_UV_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_GPI_UV_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_GPI_UV_LVL As UShort = (LTC3351_GPI_UV_LVL_OFFSET << 12) Or (LTC3351_GPI_UV_LVL_SUBADDR << 8) Or (LTC3351_GPI_UV_LVL_SIZE - 1 << 8)

    Private Const LTC3351_GPI_OV_LVL_REG_SUBADDR As Byte = (&HB)
    Public Const LTC3351_GPI_OV_LVL_REG As UShort = (LTC3351_GPI_OV_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_GPI_OV_LVL_SUBADDR As Byte = (&HB)
    Private Const LTC3351_GPI_OV_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_GPI_OV_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_GPI_OV_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_GPI_OV_LVL As UShort = (LTC3351_GPI_OV_LVL_OFFSET << 12) Or (LTC3351_GPI_OV_LVL_SUBADDR << 8) Or (LTC3351_GPI_OV_LVL_SIZE - 1 << 8)

    Private Const LTC3351_VIN_UV_LVL_REG_SUBADDR As Byte = (&HC)
    Public Const LTC3351_VIN_UV_LVL_REG As UShort = (LTC3351_VIN_UV_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_VIN_UV_LVL_SUBADDR As Byte = (&HC)
    Private Const LTC3351_VIN_UV_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_VIN_UV_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_VIN_UV_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_VIN_UV_LVL As UShort = (LTC3351_VIN_UV_LVL_OFFSET << 12) Or (LTC3351_VIN_UV_LVL_SUBADDR << 8) Or (LTC3351_VIN_UV_LVL_SIZE - 1 << 8)

    Private Const LTC3351_VIN_OV_LVL_REG_SUBADDR As Byte = (&HD)
    Public Const LTC3351_VIN_OV_LVL_REG As UShort = (LTC3351_VIN_OV_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_VIN_OV_LVL_SUBADDR As Byte = (&HD)
    Private Const LTC3351_VIN_OV_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_VIN_OV_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_VIN_OV_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_VIN_OV_LVL As UShort = (LTC3351_VIN_OV_LVL_OFFSET << 12) Or (LTC3351_VIN_OV_LVL_SUBADDR << 8) Or (LTC3351_VIN_OV_LVL_SIZE - 1 << 8)

    Private Const LTC3351_VCAP_UV_LVL_REG_SUBADDR As Byte = (&HE)
    Public Const LTC3351_VCAP_UV_LVL_REG As UShort = (LTC3351_VCAP_UV_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_VCAP_UV_LVL_SUBADDR As Byte = (&HE)
    Private Const LTC3351_VCAP_UV_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_VCAP_UV_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_VCAP_UV_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_VCAP_UV_LVL As UShort = (LTC3351_VCAP_UV_LVL_OFFSET << 12) Or (LTC3351_VCAP_UV_LVL_SUBADDR << 8) Or (LTC3351_VCAP_UV_LVL_SIZE - 1 << 8)

    Private Const LTC3351_VCAP_OV_LVL_REG_SUBADDR As Byte = (&HF)
    Public Const LTC3351_VCAP_OV_LVL_REG As UShort = (LTC3351_VCAP_OV_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_VCAP_OV_LVL_SUBADDR As Byte = (&HF)
    Private Const LTC3351_VCAP_OV_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_VCAP_OV_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_VCAP_OV_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_VCAP_OV_LVL As UShort = (LTC3351_VCAP_OV_LVL_OFFSET << 12) Or (LTC3351_VCAP_OV_LVL_SUBADDR << 8) Or (LTC3351_VCAP_OV_LVL_SIZE - 1 << 8)

    ''' <summary>
    ''' Descriptor &amp;H0F10. Its low byte &amp;H10 is all command code, and bits 8-11 give width
    ''' 16. The command code and the width nibble never overlap, so command codes up to &amp;HFF
    ''' cannot disturb the width.
    ''' </summary>
    Private Const LTC3351_VOUT_UV_LVL_REG_SUBADDR As Byte = (&H10)
    Public Const LTC3351_VOUT_UV_LVL_REG As UShort = (LTC3351_VOUT_UV_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_VOUT_UV_LVL_SUBADDR As Byte = (&H10)
    Private Const LTC3351_VOUT_UV_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_VOUT_UV_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_VOUT_UV_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_VOUT_UV_LVL As UShort = (LTC3351_VOUT_UV_LVL_OFFSET << 12) Or (LTC3351_VOUT_UV_LVL_SUBADDR << 8) Or (LTC3351_VOUT_UV_LVL_SIZE - 1 << 8)

    Private Const LTC3351_VOUT_OV_LVL_REG_SUBADDR As Byte = (&H11)
    Public Const LTC3351_VOUT_OV_LVL_REG As UShort = (LTC3351_VOUT_OV_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_VOUT_OV_LVL_SUBADDR As Byte = (&H11)
    Private Const LTC3351_VOUT_OV_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_VOUT_OV_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_VOUT_OV_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_VOUT_OV_LVL As UShort = (LTC3351_VOUT_OV_LVL_OFFSET << 12) Or (LTC3351_VOUT_OV_LVL_SUBADDR << 8) Or (LTC3351_VOUT_OV_LVL_SIZE - 1 << 8)

    Private Const LTC3351_DTEMP_COLD_LVL_REG_SUBADDR As Byte = (&H12)
    Public Const LTC3351_DTEMP_COLD_LVL_REG As UShort = (LTC3351_DTEMP_COLD_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_DTEMP_COLD_LVL_SUBADDR As Byte = (&H12)
    Private Const LTC3351_DTEMP_COLD_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_DTEMP_COLD_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_DTEMP_COLD_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_DTEMP_COLD_LVL As UShort = (LTC3351_DTEMP_COLD_LVL_OFFSET << 12) Or (LTC3351_DTEMP_COLD_LVL_SUBADDR << 8) Or (LTC3351_DTEMP_COLD_LVL_SIZE - 1 << 8)

    Private Const LTC3351_DTEMP_HOT_LVL_REG_SUBADDR As Byte = (&H13)
    Public Const LTC3351_DTEMP_HOT_LVL_REG As UShort = (LTC3351_DTEMP_HOT_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_DTEMP_HOT_LVL_SUBADDR As Byte = (&H13)
    Private Const LTC3351_DTEMP_HOT_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_DTEMP_HOT_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_DTEMP_HOT_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_DTEMP_HOT_LVL As UShort = (LTC3351_DTEMP_HOT_LVL_OFFSET << 12) Or (LTC3351_DTEMP_HOT_LVL_SUBADDR << 8) Or (LTC3351_DTEMP_HOT_LVL_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H14 = &amp;HA + 10, the level for ICHG_UC at alarm bit 10, with descriptor
    ''' &amp;H0F14.
    ''' </summary>
    Private Const LTC3351_ICHG_UC_LVL_REG_SUBADDR As Byte = (&H14)
    Public Const LTC3351_ICHG_UC_LVL_REG As UShort = (LTC3351_ICHG_UC_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ICHG_UC_LVL_SUBADDR As Byte = (&H14)
    Private Const LTC3351_ICHG_UC_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_ICHG_UC_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_ICHG_UC_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_ICHG_UC_LVL As UShort = (LTC3351_ICHG_UC_LVL_OFFSET << 12) Or (LTC3351_ICHG_UC_LVL_SUBADDR << 8) Or (LTC3351_ICHG_UC_LVL_SIZE - 1 << 8)

    Private Const LTC3351_IIN_OC_LVL_REG_SUBADDR As Byte = (&H15)
    Public Const LTC3351_IIN_OC_LVL_REG As UShort = (LTC3351_IIN_OC_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_IIN_OC_LVL_SUBADDR As Byte = (&H15)
    Private Const LTC3351_IIN_OC_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_IIN_OC_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_IIN_OC_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_IIN_OC_LVL As UShort = (LTC3351_IIN_OC_LVL_OFFSET << 12) Or (LTC3351_IIN_OC_LVL_SUBADDR << 8) Or (LTC3351_IIN_OC_LVL_SIZE - 1 << 8)

    Private Const LTC3351_CAP_UV_LVL_REG_SUBADDR As Byte = (&H16)
    ''' <summary>
    ''' Level for the alarm at bit 12: &amp;HA + 12 = &amp;H16.
    ''' </summary>
    Public Const LTC3351_CAP_UV_LVL_REG As UShort = (LTC3351_CAP_UV_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_CAP_UV_LVL_SUBADDR As Byte = (&H16)
    Private Const LTC3351_CAP_UV_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_CAP_UV_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_CAP_UV_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_CAP_UV_LVL As UShort = (LTC3351_CAP_UV_LVL_OFFSET << 12) Or (LTC3351_CAP_UV_LVL_SUBADDR << 8) Or (LTC3351_CAP_UV_LVL_SIZE - 1 << 8)

    Private Const LTC3351_CAP_OV_LVL_REG_SUBADDR As Byte = (&H17)
    Public Const LTC3351_CAP_OV_LVL_REG As UShort = (LTC3351_CAP_OV_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_CAP_OV_LVL_SUBADDR As Byte = (&H17)
    Private Const LTC3351_CAP_OV_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_CAP_OV_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_CAP_OV_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_CAP_OV_LVL As UShort = (LTC3351_CAP_OV_LVL_OFFSET << 12) Or (LTC3351_CAP_OV_LVL_SUBADDR << 8) Or (LTC3351_CAP_OV_LVL_SIZE - 1 << 8)

    Private Const LTC3351_CAP_LO_LVL_REG_SUBADDR As Byte = (&H18)
    Public Const LTC3351_CAP_LO_LVL_REG As UShort = (LTC3351_CAP_LO_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_CAP_LO_LVL_SUBADDR As Byte = (&H18)
    Private Const LTC3351_CAP_LO_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_CAP_LO_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_CAP_LO_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_CAP_LO_LVL As UShort = (LTC3351_CAP_LO_LVL_OFFSET << 12) Or (LTC3351_CAP_LO_LVL_SUBADDR << 8) Or (LTC3351_CAP_LO_LVL_SIZE - 1 << 8)

    Private Const LTC3351_ESR_HI_LVL_REG_SUBADDR As Byte = (&H19)
    ''' <summary>
    ''' Level for the alarm at bit 15, the last in the series.
    ''' </summary>
    Public Const LTC3351_ESR_HI_LVL_REG As UShort = (LTC3351_ESR_HI_LVL_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_HI_LVL_SUBADDR As Byte = (&H19)
    Private Const LTC3351_ESR_HI_LVL_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_HI_LVL_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_HI_LVL_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_HI_LVL As UShort = (LTC3351_ESR_HI_LVL_OFFSET << 12) Or (LTC3351_ESR_HI_LVL_SUBADDR << 8) Or (LTC3351_ESR_HI_LVL_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H1A, right after the last threshold at &amp;H19, with descriptor
    ''' &amp;H0F1A.
    ''' </summary>
    Private Const LTC3351_ESR_I_ON_SETTLING_REG_SUBADDR As Byte = (&H1A)
    ''' <summary>
    ''' Settings registers &amp;H1A to &amp;H20 are each a single 16-bit field.
    ''' </summary>
    Public Const LTC3351_ESR_I_ON_SETTLING_REG As UShort = (LTC3351_ESR_I_ON_SETTLING_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_I_ON_SETTLING_SUBADDR As Byte = (&H1A)
    Private Const LTC3351_ESR_I_ON_SETTLING_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_I_ON_SETTLING_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_I_ON_SETTLING_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_I_ON_SETTLING As UShort = (LTC3351_ESR_I_ON_SETTLING_OFFSET << 12) Or (LTC3351_ESR_I_ON_SETTLING_SUBADDR << 8) Or (LTC3351_ESR_I_ON_SETTLING_SIZE - 1 << 8)

    ''' <summary>
    ''' Each settings register from here to &amp;H20 is one command code higher than the last
    ''' (&amp;H1B, &amp;H1C, &amp;H1D, &amp;H1E, &amp;H1F, &amp;H20), giving descriptors &amp;H0F1B
    ''' to &amp;H0F20.
    ''' </summary>
    Private Const LTC3351_ESR_I_OFF_SETTLING_REG_SUBADDR As Byte = (&H1B)
    Public Const LTC3351_ESR_I_OFF_SETTLING_REG As UShort = (LTC3351_ESR_I_OFF_SETTLING_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_I_OFF_SETTLING_SUBADDR As Byte = (&H1B)
    Private Const LTC3351_ESR_I_OFF_SETTLING_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_I_OFF_SETTLING_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_I_OFF_SETTLING_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_I_OFF_SETTLING As UShort = (LTC3351_ESR_I_OFF_SETTLING_OFFSET << 12) Or (LTC3351_ESR_I_OFF_SETTLING_SUBADDR << 8) Or (LTC3351_ESR_I_OFF_SETTLING_SIZE - 1 << 8)

    Private Const LTC3351_ESR_I_OVERRIDE_REG_SUBADDR As Byte = (&H1C)
    Public Const LTC3351_ESR_I_OVERRIDE_REG As UShort = (LTC3351_ESR_I_OVERRIDE_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_I_OVERRIDE_SUBADDR As Byte = (&H1C)
    Private Const LTC3351_ESR_I_OVERRIDE_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_I_OVERRIDE_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_I_OVERRIDE_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_I_OVERRIDE As UShort = (LTC3351_ESR_I_OVERRIDE_OFFSET << 12) Or (LTC3351_ESR_I_OVERRIDE_SUBADDR << 8) Or (LTC3351_ESR_I_OVERRIDE_SIZE - 1 << 8)

    Private Const LTC3351_CAP_I_ON_SETTLING_REG_SUBADDR As Byte = (&H1D)
    Public Const LTC3351_CAP_I_ON_SETTLING_REG As UShort = (LTC3351_CAP_I_ON_SETTLING_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_CAP_I_ON_SETTLING_SUBADDR As Byte = (&H1D)
    Private Const LTC3351_CAP_I_ON_SETTLING_SIZE As Byte = (&H10)
    Private Const LTC3351_CAP_I_ON_SETTLING_OFFSET As Byte = (&H0)
    Private Const LTC3351_CAP_I_ON_SETTLING_MASK As UShort = &HFFFF
    Public Const LTC3351_CAP_I_ON_SETTLING As UShort = (LTC3351_CAP_I_ON_SETTLING_OFFSET << 12) Or (LTC3351_CAP_I_ON_SETTLING_SUBADDR << 8) Or (LTC3351_CAP_I_ON_SETTLING_SIZE - 1 << 8)

    Private Const LTC3351_CAP_DELTA_V_SETTING_REG_SUBADDR As Byte = (&H1E)
    Public Const LTC3351_CAP_DELTA_V_SETTING_REG As UShort = (LTC3351_CAP_DELTA_V_SETTING_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_CAP_DELTA_V_SETTING_SUBADDR As Byte = (&H1E)
    Private Const LTC3351_CAP_DELTA_V_SETTING_SIZE As Byte = (&H10)
    Private Const LTC3351_CAP_DELTA_V_SETTING_OFFSET As Byte = (&H0)
    Private Const LTC3351_CAP_DELTA_V_SETTING_MASK As UShort = &HFFFF
    Public Const LTC3351_CAP_DELTA_V_SETTING As UShort = (LTC3351_CAP_DELTA_V_SETTING_OFFSET << 12) Or (LTC3351_CAP_DELTA_V_SETTING_SUBADDR << 8) Or (LTC3351_CAP_DELTA_V_SETTING_SIZE - 1 << 8)

    Private Const LTC3351_MIN_BOOST_CAP_VOLTAGE_REG_SUBADDR As Byte = (&H1F)
    Public Const LTC3351_MIN_BOOST_CAP_VOLTAGE_REG As UShort = (LTC3351_MIN_BOOST_CAP_VOLTAGE_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MIN_BOOST_CAP_VOLTAGE_SUBADDR As Byte = (&H1F)
    Private Const LTC3351_MIN_BOOST_CAP_VOLTAGE_SIZE As Byte = (&H10)
    Private Const LTC3351_MIN_BOOST_CAP_VOLTAGE_OFFSET As Byte = (&H0)
    Private Const LTC3351_MIN_BOOST_CAP_VOLTAGE_MASK As UShort = &HFFFF
    Public Const LTC3351_MIN_BOOST_CAP_VOLTAGE As UShort = (LTC3351_MIN_BOOST_CAP_VOLTAGE_OFFSET << 12) Or (LTC3351_MIN_BOOST_CAP_VOLTAGE_SUBADDR << 8) Or (LTC3351_MIN_BOOST_CAP_VOLTAGE_SIZE - 1 << 8)

    ''' <summary>
    ''' In descriptor &amp;H0F20 the command code &amp;H20 sets bit 5, which is still inside the low
    ''' byte that get_subaddr keeps.
    ''' </summary>
    Private Const LTC3351_MIN_VOUT_HS_DISABLE_REG_SUBADDR As Byte = (&H20)
    ''' <summary>
    ''' Command code &amp;H20. No register with command code &amp;H21 or &amp;H22 is defined in this
    ''' map.
    ''' </summary>
    Public Const LTC3351_MIN_VOUT_HS_DISABLE_REG As UShort = (LTC3351_MIN_VOUT_HS_DISABLE_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MIN_VOUT_HS_DISABLE_SUBADDR As Byte = (&H20)
    Private Const LTC3351_MIN_VOUT_HS_DISABLE_SIZE As Byte = (&H10)
    Private Const LTC3351_MIN_VOUT_HS_DISABLE_OFFSET As Byte = (&H0)
    Private Const LTC3351_MIN_VOUT_HS_DISABLE_MASK As UShort = &HFFFF
    Public Const LTC3351_MIN_VOUT_HS_DISABLE As UShort = (LTC3351_MIN_VOUT_HS_DISABLE_OFFSET << 12) Or (LTC3351_MIN_VOUT_HS_DISABLE_SUBADDR << 8) Or (LTC3351_MIN_VOUT_HS_DISABLE_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H23, with whole-register descriptor &amp;H0F23. Reading it once and
    ''' testing bits against the MASK values, for example value And &amp;H8000 for ESR_HI, gives
    ''' every flag from a single callback call. Reading through the per-field descriptors takes one
    ''' read each.
    ''' </summary>
    Private Const LTC3351_ALARM_REG_SUBADDR As Byte = (&H23)
    ''' <summary>
    ''' Alarm flags, one bit each, at bits 0 to 15. The layout matches the mask register at &amp;H1
    ''' bit for bit.
    ''' </summary>
    Public Const LTC3351_ALARM_REG As UShort = (LTC3351_ALARM_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' GPI_UV at bit 0 of &amp;H23 has descriptor &amp;H0023. Its offset is 0, so like the other
    ''' bit-0 fields its descriptor is written without the UShort cast.
    ''' </summary>
    Private Const LTC3351_ALARM_GPI_UV_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_GPI_UV_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_GPI_UV_OFFSET As Byte = (&H0)
    Private Const LTC3351_ALARM_GPI_UV_MASK As UShort = &H1
    Public Const LTC3351_ALARM_GPI_UV As UShort = (LTC3351_ALARM_GPI_UV_OFFSET << 12) Or (LTC3351_ALARM_GPI_UV_SUBADDR << 8) Or (LTC3351_ALARM_GPI_UV_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_GPI_OV_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_GPI_OV_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_GPI_OV_OFFSET As Byte = (&H1)
    Private Const LTC3351_ALARM_GPI_OV_MASK As UShort = &H2
    Public Const LTC3351_ALARM_GPI_OV As UShort = (CUShort(LTC3351_ALARM_GPI_OV_OFFSET) << 12) Or (LTC3351_ALARM_GPI_OV_SUBADDR << 8) Or (LTC3351_ALARM_GPI_OV_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_VIN_UV_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_VIN_UV_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_VIN_UV_OFFSET As Byte = (&H2)
    Private Const LTC3351_ALARM_VIN_UV_MASK As UShort = &H4
    Public Const LTC3351_ALARM_VIN_UV As UShort = (CUShort(LTC3351_ALARM_VIN_UV_OFFSET) << 12) Or (LTC3351_ALARM_VIN_UV_SUBADDR << 8) Or (LTC3351_ALARM_VIN_UV_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_VIN_OV_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_VIN_OV_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_VIN_OV_OFFSET As Byte = (&H3)
    Private Const LTC3351_ALARM_VIN_OV_MASK As UShort = &H8
    Public Const LTC3351_ALARM_VIN_OV As UShort = (CUShort(LTC3351_ALARM_VIN_OV_OFFSET) << 12) Or (LTC3351_ALARM_VIN_OV_SUBADDR << 8) Or (LTC3351_ALARM_VIN_OV_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_VCAP_UV_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_VCAP_UV_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_VCAP_UV_OFFSET As Byte = (&H4)
    Private Const LTC3351_ALARM_VCAP_UV_MASK As UShort = &H10
    Public Const LTC3351_ALARM_VCAP_UV As UShort = (CUShort(LTC3351_ALARM_VCAP_UV_OFFSET) << 12) Or (LTC3351_ALARM_VCAP_UV_SUBADDR << 8) Or (LTC3351_ALARM_VCAP_UV_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_VCAP_OV_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_VCAP_OV_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_VCAP_OV_OFFSET As Byte = (&H5)
    Private Const LTC3351_ALARM_VCAP_OV_MASK As UShort = &H20
    Public Const LTC3351_ALARM_VCAP_OV As UShort = (CUShort(LTC3351_ALARM_VCAP_OV_OFFSET) << 12) Or (LTC3351_ALARM_VCAP_OV_SUBADDR << 8) Or (LTC3351_ALARM_VCAP_OV_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_VOUT_UV_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_VOUT_UV_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_VOUT_UV_OFFSET As Byte = (&H6)
    Private Const LTC3351_ALARM_VOUT_UV_MASK As UShort = &H40
    Public Const LTC3351_ALARM_VOUT_UV As UShort = (CUShort(LTC3351_ALARM_VOUT_UV_OFFSET) << 12) Or (LTC3351_ALARM_VOUT_UV_SUBADDR << 8) Or (LTC3351_ALARM_VOUT_UV_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_VOUT_OV_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_VOUT_OV_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_VOUT_OV_OFFSET As Byte = (&H7)
    Private Const LTC3351_ALARM_VOUT_OV_MASK As UShort = &H80
    Public Const LTC3351_ALARM_VOUT_OV As UShort = (CUShort(LTC3351_ALARM_VOUT_OV_OFFSET) << 12) Or (LTC3351_ALARM_VOUT_OV_SUBADDR << 8) Or (LTC3351_ALARM_VOUT_OV_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_DTEMP_COLD_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_DTEMP_COLD_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_DTEMP_COLD_OFFSET As Byte = (&H8)
    Private Const LTC3351_ALARM_DTEMP_COLD_MASK As UShort = &H100
    Public Const LTC3351_ALARM_DTEMP_COLD As UShort = (CUShort(LTC3351_ALARM_DTEMP_COLD_OFFSET) << 12) Or (LTC3351_ALARM_DTEMP_COLD_SUBADDR << 8) Or (LTC3351_ALARM_DTEMP_COLD_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_DTEMP_HOT_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_DTEMP_HOT_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_DTEMP_HOT_OFFSET As Byte = (&H9)
    Private Const LTC3351_ALARM_DTEMP_HOT_MASK As UShort = &H200
    Public Const LTC3351_ALARM_DTEMP_HOT As UShort = (CUShort(LTC3351_ALARM_DTEMP_HOT_OFFSET) << 12) Or (LTC3351_ALARM_DTEMP_HOT_SUBADDR << 8) Or (LTC3351_ALARM_DTEMP_HOT_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_ICHG_UC_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_ICHG_UC_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_ICHG_UC_OFFSET As Byte = (&HA)
    Private Const LTC3351_ALARM_ICHG_UC_MASK As UShort = &H400
    Public Const LTC3351_ALARM_ICHG_UC As UShort = (CUShort(LTC3351_ALARM_ICHG_UC_OFFSET) << 12) Or (LTC3351_ALARM_ICHG_UC_SUBADDR << 8) Or (LTC3351_ALARM_ICHG_UC_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_IIN_OC_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_IIN_OC_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_IIN_OC_OFFSET As Byte = (&HB)
    Private Const LTC3351_ALARM_IIN_OC_MASK As UShort = &H800
    Public Const LTC3351_ALARM_IIN_OC As UShort = (CUShort(LTC3351_ALARM_IIN_OC_OFFSET) << 12) Or (LTC3351_ALARM_IIN_OC_SUBADDR << 8) Or (LTC3351_ALARM_IIN_OC_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_CAP_UV_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_CAP_UV_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_CAP_UV_OFFSET As Byte = (&HC)
    Private Const LTC3351_ALARM_CAP_UV_MASK As UShort = &H1000
    Public Const LTC3351_ALARM_CAP_UV As UShort = (CUShort(LTC3351_ALARM_CAP_UV_OFFSET) << 12) Or (LTC3351_ALARM_CAP_UV_SUBADDR << 8) Or (LTC3351_ALARM_CAP_UV_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_CAP_OV_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_CAP_OV_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_CAP_OV_OFFSET As Byte = (&HD)
    Private Const LTC3351_ALARM_CAP_OV_MASK As UShort = &H2000
    Public Const LTC3351_ALARM_CAP_OV As UShort = (CUShort(LTC3351_ALARM_CAP_OV_OFFSET) << 12) Or (LTC3351_ALARM_CAP_OV_SUBADDR << 8) Or (LTC3351_ALARM_CAP_OV_SIZE - 1 << 8)

    Private Const LTC3351_ALARM_CAP_LO_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_CAP_LO_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_CAP_LO_OFFSET As Byte = (&HE)
    Private Const LTC3351_ALARM_CAP_LO_MASK As UShort = &H4000
    Public Const LTC3351_ALARM_CAP_LO As UShort = (CUShort(LTC3351_ALARM_CAP_LO_OFFSET) << 12) Or (LTC3351_ALARM_CAP_LO_SUBADDR << 8) Or (LTC3351_ALARM_CAP_LO_SIZE - 1 << 8)

    ''' <summary>
    ''' ESR_HI at bit 15 has descriptor &amp;HF023. Decoding it: the low byte is &amp;H23, bits 8-11
    ''' give width 1 and bits 12-15 give starting bit 15, so LTC3351_read_register returns (value
    ''' And &amp;H8000) &gt;&gt; 15.
    ''' </summary>
    Private Const LTC3351_ALARM_ESR_HI_SUBADDR As Byte = (&H23)
    Private Const LTC3351_ALARM_ESR_HI_SIZE As Byte = (&H1)
    Private Const LTC3351_ALARM_ESR_HI_OFFSET As Byte = (&HF)
    Private Const LTC3351_ALARM_ESR_HI_MASK As UShort = &H8000
    Public Const LTC3351_ALARM_ESR_HI As UShort = (CUShort(LTC3351_ALARM_ESR_HI_OFFSET) << 12) Or (LTC3351_ALARM_ESR_HI_SUBADDR << 8) Or (LTC3351_ALARM_ESR_HI_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H24, with whole-register descriptor &amp;H0F24. Its sixteen one-bit fields
    ''' fill bits 0 to 15 with no gap.
    ''' </summary>
    Private Const LTC3351_MONITOR_STATUS_REG_SUBADDR As Byte = (&H24)
    ''' <summary>
    ''' Monitor status, one bit each. Bits 1, 6 and 15 exist here but not in the mask register at
    ''' &amp;H2.
    ''' </summary>
    Public Const LTC3351_MONITOR_STATUS_REG As UShort = (LTC3351_MONITOR_STATUS_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' MEAS_ACTIVE at bit 0 has descriptor &amp;H0024.
    ''' </summary>
    Private Const LTC3351_MON_MEAS_ACTIVE_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_MEAS_ACTIVE_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_MEAS_ACTIVE_OFFSET As Byte = (&H0)
    Private Const LTC3351_MON_MEAS_ACTIVE_MASK As UShort = &H1
    Public Const LTC3351_MON_MEAS_ACTIVE As UShort = (LTC3351_MON_MEAS_ACTIVE_OFFSET << 12) Or (LTC3351_MON_MEAS_ACTIVE_SUBADDR << 8) Or (LTC3351_MON_MEAS_ACTIVE_SIZE - 1 << 8)

    ''' <summary>
    ''' CAPESR_SCHEDULED at bit 1 has descriptor &amp;H1024 and mask &amp;H2.
    ''' </summary>
    Private Const LTC3351_MON_CAPESR_SCHEDULED_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_CAPESR_SCHEDULED_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_CAPESR_SCHEDULED_OFFSET As Byte = (&H1)
    Private Const LTC3351_MON_CAPESR_SCHEDULED_MASK As UShort = &H2
    ''' <summary>
    ''' Bit 1, one of the status bits with no counterpart in the mask register.
    ''' </summary>
    Public Const LTC3351_MON_CAPESR_SCHEDULED As UShort = (CUShort(LTC3351_MON_CAPESR_SCHEDULED_OFFSET) << 12) Or (LTC3351_MON_CAPESR_SCHEDULED_SUBADDR << 8) Or (LTC3351_MON_CAPESR_SCHEDULED_SIZE - 1 << 8)

    Private Const LTC3351_MON_CAPESR_PENDING_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_CAPESR_PENDING_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_CAPESR_PENDING_OFFSET As Byte = (&H2)
    Private Const LTC3351_MON_CAPESR_PENDING_MASK As UShort = &H4
    Public Const LTC3351_MON_CAPESR_PENDING As UShort = (CUShort(LTC3351_MON_CAPESR_PENDING_OFFSET) << 12) Or (LTC3351_MON_CAPESR_PENDING_SUBADDR << 8) Or (LTC3351_MON_CAPESR_PENDING_SIZE - 1 << 8)

    Private Const LTC3351_MON_CAP_DONE_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_CAP_DONE_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_CAP_DONE_OFFSET As Byte = (&H3)
    Private Const LTC3351_MON_CAP_DONE_MASK As UShort = &H8
    Public Const LTC3351_MON_CAP_DONE As UShort = (CUShort(LTC3351_MON_CAP_DONE_OFFSET) << 12) Or (LTC3351_MON_CAP_DONE_SUBADDR << 8) Or (LTC3351_MON_CAP_DONE_SIZE - 1 << 8)

    Private Const LTC3351_MON_ESR_DONE_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_ESR_DONE_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_ESR_DONE_OFFSET As Byte = (&H4)
    Private Const LTC3351_MON_ESR_DONE_MASK As UShort = &H10
    Public Const LTC3351_MON_ESR_DONE As UShort = (CUShort(LTC3351_MON_ESR_DONE_OFFSET) << 12) Or (LTC3351_MON_ESR_DONE_SUBADDR << 8) Or (LTC3351_MON_ESR_DONE_SIZE - 1 << 8)

    Private Const LTC3351_MON_MEAS_FAILED_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_MEAS_FAILED_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_MEAS_FAILED_OFFSET As Byte = (&H5)
    Private Const LTC3351_MON_MEAS_FAILED_MASK As UShort = &H20
    Public Const LTC3351_MON_MEAS_FAILED As UShort = (CUShort(LTC3351_MON_MEAS_FAILED_OFFSET) << 12) Or (LTC3351_MON_MEAS_FAILED_SUBADDR << 8) Or (LTC3351_MON_MEAS_FAILED_SIZE - 1 << 8)

    ''' <summary>
    ''' BOOST_SHUTDOWN at bit 6 has descriptor &amp;H6024 and mask &amp;H40.
    ''' </summary>
    Private Const LTC3351_MON_BOOST_SHUTDOWN_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_BOOST_SHUTDOWN_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_BOOST_SHUTDOWN_OFFSET As Byte = (&H6)
    Private Const LTC3351_MON_BOOST_SHUTDOWN_MASK As UShort = &H40
    ''' <summary>
    ''' Bit 6. It has no counterpart in the mask register.
    ''' </summary>
    Public Const LTC3351_MON_BOOST_SHUTDOWN As UShort = (CUShort(LTC3351_MON_BOOST_SHUTDOWN_OFFSET) << 12) Or (LTC3351_MON_BOOST_SHUTDOWN_SUBADDR << 8) Or (LTC3351_MON_BOOST_SHUTDOWN_SIZE - 1 << 8)

    Private Const LTC3351_MON_DISABLE_CHARGER_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_DISABLE_CHARGER_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_DISABLE_CHARGER_OFFSET As Byte = (&H7)
    Private Const LTC3351_MON_DISABLE_CHARGER_MASK As UShort = &H80
    Public Const LTC3351_MON_DISABLE_CHARGER As UShort = (CUShort(LTC3351_MON_DISABLE_CHARGER_OFFSET) << 12) Or (LTC3351_MON_DISABLE_CHARGER_SUBADDR << 8) Or (LTC3351_MON_DISABLE_CHARGER_SIZE - 1 << 8)

    Private Const LTC3351_MON_CAP_MEAS_ACTIVE_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_CAP_MEAS_ACTIVE_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_CAP_MEAS_ACTIVE_OFFSET As Byte = (&H8)
    Private Const LTC3351_MON_CAP_MEAS_ACTIVE_MASK As UShort = &H100
    Public Const LTC3351_MON_CAP_MEAS_ACTIVE As UShort = (CUShort(LTC3351_MON_CAP_MEAS_ACTIVE_OFFSET) << 12) Or (LTC3351_MON_CAP_MEAS_ACTIVE_SUBADDR << 8) Or (LTC3351_MON_CAP_MEAS_ACTIVE_SIZE - 1 << 8)

    Private Const LTC3351_MON_ESR_MEAS_ACTIVE_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_ESR_MEAS_ACTIVE_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_ESR_MEAS_ACTIVE_OFFSET As Byte = (&H9)
    Private Const LTC3351_MON_ESR_MEAS_ACTIVE_MASK As UShort = &H200
    Public Const LTC3351_MON_ESR_MEAS_ACTIVE As UShort = (CUShort(LTC3351_MON_ESR_MEAS_ACTIVE_OFFSET) << 12) Or (LTC3351_MON_ESR_MEAS_ACTIVE_SUBADDR << 8) Or (LTC3351_MON_ESR_MEAS_ACTIVE_SIZE - 1 << 8)

    Private Const LTC3351_MON_POWER_FAILED_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_POWER_FAILED_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_POWER_FAILED_OFFSET As Byte = (&HA)
    Private Const LTC3351_MON_POWER_FAILED_MASK As UShort = &H400
    Public Const LTC3351_MON_POWER_FAILED As UShort = (CUShort(LTC3351_MON_POWER_FAILED_OFFSET) << 12) Or (LTC3351_MON_POWER_FAILED_SUBADDR << 8) Or (LTC3351_MON_POWER_FAILED_SIZE - 1 << 8)

    Private Const LTC3351_MON_POWER_RETURNED_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_POWER_RETURNED_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_POWER_RETURNED_OFFSET As Byte = (&HB)
    Private Const LTC3351_MON_POWER_RETURNED_MASK As UShort = &H800
    Public Const LTC3351_MON_POWER_RETURNED As UShort = (CUShort(LTC3351_MON_POWER_RETURNED_OFFSET) << 12) Or (LTC3351_MON_POWER_RETURNED_SUBADDR << 8) Or (LTC3351_MON_POWER_RETURNED_SIZE - 1 << 8)

    Private Const LTC3351_MON_BALANCING_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_BALANCING_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_BALANCING_OFFSET As Byte = (&HC)
    Private Const LTC3351_MON_BALANCING_MASK As UShort = &H1000
    Public Const LTC3351_MON_BALANCING As UShort = (CUShort(LTC3351_MON_BALANCING_OFFSET) << 12) Or (LTC3351_MON_BALANCING_SUBADDR << 8) Or (LTC3351_MON_BALANCING_SIZE - 1 << 8)

    Private Const LTC3351_MON_SHUNTING_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_SHUNTING_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_SHUNTING_OFFSET As Byte = (&HD)
    Private Const LTC3351_MON_SHUNTING_MASK As UShort = &H2000
    Public Const LTC3351_MON_SHUNTING As UShort = (CUShort(LTC3351_MON_SHUNTING_OFFSET) << 12) Or (LTC3351_MON_SHUNTING_SUBADDR << 8) Or (LTC3351_MON_SHUNTING_SIZE - 1 << 8)

    Private Const LTC3351_MON_CAP_PRECHARGE_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_CAP_PRECHARGE_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_CAP_PRECHARGE_OFFSET As Byte = (&HE)
    Private Const LTC3351_MON_CAP_PRECHARGE_MASK As UShort = &H4000
    Public Const LTC3351_MON_CAP_PRECHARGE As UShort = (CUShort(LTC3351_MON_CAP_PRECHARGE_OFFSET) << 12) Or (LTC3351_MON_CAP_PRECHARGE_SUBADDR << 8) Or (LTC3351_MON_CAP_PRECHARGE_SIZE - 1 << 8)

    ''' <summary>
    ''' The RESET descriptor is CUShort(15) &lt;&lt; 12 = &amp;HF000, Or &amp;H24, Or 0 for width 1,
    ''' which gives &amp;HF024.
    ''' </summary>
    Private Const LTC3351_MON_RESET_SUBADDR As Byte = (&H24)
    Private Const LTC3351_MON_RESET_SIZE As Byte = (&H1)
    Private Const LTC3351_MON_RESET_OFFSET As Byte = (&HF)
    Private Const LTC3351_MON_RESET_MASK As UShort = &H8000
    ''' <summary>
    ''' Bit 15, the top bit. In the descriptor it is selected by a starting bit of 15 and a width of
    ''' 1, which get_mask turns into &amp;H8000.
    ''' </summary>
    Public Const LTC3351_MON_RESET As UShort = (CUShort(LTC3351_MON_RESET_OFFSET) << 12) Or (LTC3351_MON_RESET_SUBADDR << 8) Or (LTC3351_MON_RESET_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H25, the first of seven consecutive measurement registers ending at
    ''' &amp;H2B, with descriptor &amp;H0F25.
    ''' </summary>
    Private Const LTC3351_MEAS_GPI_REG_SUBADDR As Byte = (&H25)
    ''' <summary>
    ''' Measurement registers &amp;H25 to &amp;H2B are each a single 16-bit field.
    ''' LTC3351_read_register with the field or register descriptor returns the raw value, with no
    ''' scaling applied here.
    ''' </summary>
    Public Const LTC3351_MEAS_GPI_REG As UShort = (LTC3351_MEAS_GPI_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' The field descriptor &amp;H0F25 equals the register descriptor, so both names read the same
    ''' raw value.
    ''' </summary>
    Private Const LTC3351_MEAS_GPI_SUBADDR As Byte = (&H25)
    Private Const LTC3351_MEAS_GPI_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_GPI_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_GPI_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_GPI As UShort = (LTC3351_MEAS_GPI_OFFSET << 12) Or (LTC3351_MEAS_GPI_SUBADDR << 8) Or (LTC3351_MEAS_GPI_SIZE - 1 << 8)

    Private Const LTC3351_MEAS_VIN_REG_SUBADDR As Byte = (&H26)
    Public Const LTC3351_MEAS_VIN_REG As UShort = (LTC3351_MEAS_VIN_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MEAS_VIN_SUBADDR As Byte = (&H26)
    Private Const LTC3351_MEAS_VIN_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_VIN_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_VIN_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_VIN As UShort = (LTC3351_MEAS_VIN_OFFSET << 12) Or (LTC3351_MEAS_VIN_SUBADDR << 8) Or (LTC3351_MEAS_VIN_SIZE - 1 << 8)

    Private Const LTC3351_MEAS_VCAP_REG_SUBADDR As Byte = (&H27)
    Public Const LTC3351_MEAS_VCAP_REG As UShort = (LTC3351_MEAS_VCAP_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MEAS_VCAP_SUBADDR As Byte = (&H27)
    Private Const LTC3351_MEAS_VCAP_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_VCAP_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_VCAP_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_VCAP As UShort = (LTC3351_MEAS_VCAP_OFFSET << 12) Or (LTC3351_MEAS_VCAP_SUBADDR << 8) Or (LTC3351_MEAS_VCAP_SIZE - 1 << 8)

    Private Const LTC3351_MEAS_VOUT_REG_SUBADDR As Byte = (&H28)
    Public Const LTC3351_MEAS_VOUT_REG As UShort = (LTC3351_MEAS_VOUT_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MEAS_VOUT_SUBADDR As Byte = (&H28)
    Private Const LTC3351_MEAS_VOUT_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_VOUT_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_VOUT_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_VOUT As UShort = (LTC3351_MEAS_VOUT_OFFSET << 12) Or (LTC3351_MEAS_VOUT_SUBADDR << 8) Or (LTC3351_MEAS_VOUT_SIZE - 1 << 8)

    Private Const LTC3351_MEAS_DTEMP_REG_SUBADDR As Byte = (&H29)
    Public Const LTC3351_MEAS_DTEMP_REG As UShort = (LTC3351_MEAS_DTEMP_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MEAS_DTEMP_SUBADDR As Byte = (&H29)
    Private Const LTC3351_MEAS_DTEMP_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_DTEMP_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_DTEMP_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_DTEMP As UShort = (LTC3351_MEAS_DTEMP_OFFSET << 12) Or (LTC3351_MEAS_DTEMP_SUBADDR << 8) Or (LTC3351_MEAS_DTEMP_SIZE - 1 << 8)

    Private Const LTC3351_MEAS_ICHG_REG_SUBADDR As Byte = (&H2A)
    Public Const LTC3351_MEAS_ICHG_REG As UShort = (LTC3351_MEAS_ICHG_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MEAS_ICHG_SUBADDR As Byte = (&H2A)
    Private Const LTC3351_MEAS_ICHG_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_ICHG_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_ICHG_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_ICHG As UShort = (LTC3351_MEAS_ICHG_OFFSET << 12) Or (LTC3351_MEAS_ICHG_SUBADDR << 8) Or (LTC3351_MEAS_ICHG_SIZE - 1 << 8)

    Private Const LTC3351_MEAS_IIN_REG_SUBADDR As Byte = (&H2B)
    Public Const LTC3351_MEAS_IIN_REG As UShort = (LTC3351_MEAS_IIN_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MEAS_IIN_SUBADDR As Byte = (&H2B)
    Private Const LTC3351_MEAS_IIN_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_IIN_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_IIN_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_IIN As UShort = (LTC3351_MEAS_IIN_OFFSET << 12) Or (LTC3351_MEAS_IIN_SUBADDR << 8) Or (LTC3351_MEAS_IIN_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H2C. The register and its field both have descriptor &amp;H0F2C.
    ''' </summary>
    Private Const LTC3351_LO_VCAP_REG_SUBADDR As Byte = (&H2C)
    ''' <summary>
    ''' LO_VCAP at &amp;H2C and HI_VCAP at &amp;H2D are plain 16-bit values like the measurement
    ''' registers.
    ''' </summary>
    Public Const LTC3351_LO_VCAP_REG As UShort = (LTC3351_LO_VCAP_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_LO_VCAP_SUBADDR As Byte = (&H2C)
    Private Const LTC3351_LO_VCAP_SIZE As Byte = (&H10)
    Private Const LTC3351_LO_VCAP_OFFSET As Byte = (&H0)
    Private Const LTC3351_LO_VCAP_MASK As UShort = &HFFFF
    Public Const LTC3351_LO_VCAP As UShort = (LTC3351_LO_VCAP_OFFSET << 12) Or (LTC3351_LO_VCAP_SUBADDR << 8) Or (LTC3351_LO_VCAP_SIZE - 1 << 8)

    Private Const LTC3351_HI_VCAP_REG_SUBADDR As Byte = (&H2D)
    Public Const LTC3351_HI_VCAP_REG As UShort = (LTC3351_HI_VCAP_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_HI_VCAP_SUBADDR As Byte = (&H2D)
    Private Const LTC3351_HI_VCAP_SIZE As Byte = (&H10)
    Private Const LTC3351_HI_VCAP_OFFSET As Byte = (&H0)
    Private Const LTC3351_HI_VCAP_MASK As UShort = &HFFFF
    Public Const LTC3351_HI_VCAP As UShort = (LTC3351_HI_VCAP_OFFSET << 12) Or (LTC3351_HI_VCAP_SUBADDR << 8) Or (LTC3351_HI_VCAP_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H2E, with descriptor &amp;H0F2E. Getting both CAP and ESR takes two
    ''' separate reads, because each access method handles one command code per call.
    ''' </summary>
    Private Const LTC3351_MEAS_CAP_REG_SUBADDR As Byte = (&H2E)
    ''' <summary>
    ''' MEAS_CAP at &amp;H2E and MEAS_ESR at &amp;H2F.
    ''' </summary>
    Public Const LTC3351_MEAS_CAP_REG As UShort = (LTC3351_MEAS_CAP_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MEAS_CAP_SUBADDR As Byte = (&H2E)
    Private Const LTC3351_MEAS_CAP_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_CAP_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_CAP_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_CAP As UShort = (LTC3351_MEAS_CAP_OFFSET << 12) Or (LTC3351_MEAS_CAP_SUBADDR << 8) Or (LTC3351_MEAS_CAP_SIZE - 1 << 8)

    Private Const LTC3351_MEAS_ESR_REG_SUBADDR As Byte = (&H2F)
    Public Const LTC3351_MEAS_ESR_REG As UShort = (LTC3351_MEAS_ESR_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MEAS_ESR_SUBADDR As Byte = (&H2F)
    Private Const LTC3351_MEAS_ESR_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_ESR_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_ESR_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_ESR As UShort = (LTC3351_MEAS_ESR_OFFSET << 12) Or (LTC3351_MEAS_ESR_SUBADDR << 8) Or (LTC3351_MEAS_ESR_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H30 for capacitor 1, with descriptor &amp;H0F30. VCAP4 at &amp;H33 gives
    ''' &amp;H0F33.
    ''' </summary>
    Private Const LTC3351_MEAS_VCAP1_REG_SUBADDR As Byte = (&H30)
    ''' <summary>
    ''' Per-capacitor voltages: capacitor n (1 to 4) is at command code &amp;H2F + n, giving
    ''' &amp;H30 to &amp;H33.
    ''' </summary>
    Public Const LTC3351_MEAS_VCAP1_REG As UShort = (LTC3351_MEAS_VCAP1_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MEAS_VCAP1_SUBADDR As Byte = (&H30)
    Private Const LTC3351_MEAS_VCAP1_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_VCAP1_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_VCAP1_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_VCAP1 As UShort = (LTC3351_MEAS_VCAP1_OFFSET << 12) Or (LTC3351_MEAS_VCAP1_SUBADDR << 8) Or (LTC3351_MEAS_VCAP1_SIZE - 1 << 8)

    Private Const LTC3351_MEAS_VCAP2_REG_SUBADDR As Byte = (&H31)
    Public Const LTC3351_MEAS_VCAP2_REG As UShort = (LTC3351_MEAS_VCAP2_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MEAS_VCAP2_SUBADDR As Byte = (&H31)
    Private Const LTC3351_MEAS_VCAP2_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_VCAP2_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_VCAP2_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_VCAP2 As UShort = (LTC3351_MEAS_VCAP2_OFFSET << 12) Or (LTC3351_MEAS_VCAP2_SUBADDR << 8) Or (LTC3351_MEAS_VCAP2_SIZE - 1 << 8)

    Private Const LTC3351_MEAS_VCAP3_REG_SUBADDR As Byte = (&H32)
    Public Const LTC3351_MEAS_VCAP3_REG As UShort = (LTC3351_MEAS_VCAP3_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MEAS_VCAP3_SUBADDR As Byte = (&H32)
    Private Const LTC3351_MEAS_VCAP3_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_VCAP3_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_VCAP3_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_VCAP3 As UShort = (LTC3351_MEAS_VCAP3_OFFSET << 12) Or (LTC3351_MEAS_VCAP3_SUBADDR << 8) Or (LTC3351_MEAS_VCAP3_SIZE - 1 << 8)

    Private Const LTC3351_MEAS_VCAP4_REG_SUBADDR As Byte = (&H33)
    Public Const LTC3351_MEAS_VCAP4_REG As UShort = (LTC3351_MEAS_VCAP4_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_MEAS_VCAP4_SUBADDR As Byte = (&H33)
    Private Const LTC3351_MEAS_VCAP4_SIZE As Byte = (&H10)
    Private Const LTC3351_MEAS_VCAP4_OFFSET As Byte = (&H0)
    Private Const LTC3351_MEAS_VCAP4_MASK As UShort = &HFFFF
    Public Const LTC3351_MEAS_VCAP4 As UShort = (LTC3351_MEAS_VCAP4_OFFSET << 12) Or (LTC3351_MEAS_VCAP4_SUBADDR << 8) Or (LTC3351_MEAS_VCAP4_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H34, with descriptor &amp;H0F34.
    ''' </summary>
    Private Const LTC3351_CAP_M0_VC1_REG_SUBADDR As Byte = (&H34)
    ''' <summary>
    ''' CAP_M0 values for capacitors 1 to 4 are at &amp;H33 + n, giving &amp;H34 to &amp;H37.
    ''' </summary>
    Public Const LTC3351_CAP_M0_VC1_REG As UShort = (LTC3351_CAP_M0_VC1_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_CAP_M0_VC1_SUBADDR As Byte = (&H34)
    Private Const LTC3351_CAP_M0_VC1_SIZE As Byte = (&H10)
    Private Const LTC3351_CAP_M0_VC1_OFFSET As Byte = (&H0)
    Private Const LTC3351_CAP_M0_VC1_MASK As UShort = &HFFFF
    Public Const LTC3351_CAP_M0_VC1 As UShort = (LTC3351_CAP_M0_VC1_OFFSET << 12) Or (LTC3351_CAP_M0_VC1_SUBADDR << 8) Or (LTC3351_CAP_M0_VC1_SIZE - 1 << 8)

    Private Const LTC3351_CAP_M0_VC2_REG_SUBADDR As Byte = (&H35)
    Public Const LTC3351_CAP_M0_VC2_REG As UShort = (LTC3351_CAP_M0_VC2_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_CAP_M0_VC2_SUBADDR As Byte = (&H35)
    Private Const LTC3351_CAP_M0_VC2_SIZE As Byte = (&H10)
    Private Const LTC3351_CAP_M0_VC2_OFFSET As Byte = (&H0)
    Private Const LTC3351_CAP_M0_VC2_MASK As UShort = &HFFFF
    Public Const LTC3351_CAP_M0_VC2 As UShort = (LTC3351_CAP_M0_VC2_OFFSET << 12) Or (LTC3351_CAP_M0_VC2_SUBADDR << 8) Or (LTC3351_CAP_M0_VC2_SIZE - 1 << 8)

    Private Const LTC3351_CAP_M0_VC3_REG_SUBADDR As Byte = (&H36)
    Public Const LTC3351_CAP_M0_VC3_REG As UShort = (LTC3351_CAP_M0_VC3_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_CAP_M0_VC3_SUBADDR As Byte = (&H36)
    Private Const LTC3351_CAP_M0_VC3_SIZE As Byte = (&H10)
    Private Const LTC3351_CAP_M0_VC3_OFFSET As Byte = (&H0)
    Private Const LTC3351_CAP_M0_VC3_MASK As UShort = &HFFFF
    Public Const LTC3351_CAP_M0_VC3 As UShort = (LTC3351_CAP_M0_VC3_OFFSET << 12) Or (LTC3351_CAP_M0_VC3_SUBADDR << 8) Or (LTC3351_CAP_M0_VC3_SIZE - 1 << 8)

    Private Const LTC3351_CAP_M0_VC4_REG_SUBADDR As Byte = (&H37)
    Public Const LTC3351_CAP_M0_VC4_REG As UShort = (LTC3351_CAP_M0_VC4_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_CAP_M0_VC4_SUBADDR As Byte = (&H37)
    Private Const LTC3351_CAP_M0_VC4_SIZE As Byte = (&H10)
    Private Const LTC3351_CAP_M0_VC4_OFFSET As Byte = (&H0)
    Private Const LTC3351_CAP_M0_VC4_MASK As UShort = &HFFFF
    Public Const LTC3351_CAP_M0_VC4 As UShort = (LTC3351_CAP_M0_VC4_OFFSET << 12) Or (LTC3351_CAP_M0_VC4_SUBADDR << 8) Or (LTC3351_CAP_M0_VC4_SIZE - 1 << 8)

    ''' <summary>
    ''' ESR_M0 values for capacitors 1 to 4 take &amp;H38 to &amp;H3B, straight after CAP_M0 at
    ''' &amp;H37. The descriptor here is &amp;H0F38.
    ''' </summary>
    Private Const LTC3351_ESR_M0_VC1_REG_SUBADDR As Byte = (&H38)
    Public Const LTC3351_ESR_M0_VC1_REG As UShort = (LTC3351_ESR_M0_VC1_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M0_VC1_SUBADDR As Byte = (&H38)
    Private Const LTC3351_ESR_M0_VC1_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M0_VC1_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M0_VC1_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M0_VC1 As UShort = (LTC3351_ESR_M0_VC1_OFFSET << 12) Or (LTC3351_ESR_M0_VC1_SUBADDR << 8) Or (LTC3351_ESR_M0_VC1_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M0_VC2_REG_SUBADDR As Byte = (&H39)
    Public Const LTC3351_ESR_M0_VC2_REG As UShort = (LTC3351_ESR_M0_VC2_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M0_VC2_SUBADDR As Byte = (&H39)
    Private Const LTC3351_ESR_M0_VC2_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M0_VC2_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M0_VC2_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M0_VC2 As UShort = (LTC3351_ESR_M0_VC2_OFFSET << 12) Or (LTC3351_ESR_M0_VC2_SUBADDR << 8) Or (LTC3351_ESR_M0_VC2_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M0_VC3_REG_SUBADDR As Byte = (&H3A)
    Public Const LTC3351_ESR_M0_VC3_REG As UShort = (LTC3351_ESR_M0_VC3_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M0_VC3_SUBADDR As Byte = (&H3A)
    Private Const LTC3351_ESR_M0_VC3_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M0_VC3_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M0_VC3_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M0_VC3 As UShort = (LTC3351_ESR_M0_VC3_OFFSET << 12) Or (LTC3351_ESR_M0_VC3_SUBADDR << 8) Or (LTC3351_ESR_M0_VC3_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M0_VC4_REG_SUBADDR As Byte = (&H3B)
    Public Const LTC3351_ESR_M0_VC4_REG As UShort = (LTC3351_ESR_M0_VC4_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M0_VC4_SUBADDR As Byte = (&H3B)
    Private Const LTC3351_ESR_M0_VC4_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M0_VC4_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M0_VC4_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M0_VC4 As UShort = (LTC3351_ESR_M0_VC4_OFFSET << 12) Or (LTC3351_ESR_M0_VC4_SUBADDR << 8) Or (LTC3351_ESR_M0_VC4_SIZE - 1 << 8)

    ''' <summary>
    ''' The ESR_M1, ESR_M2 and ESR_M3 groups each take five command codes: four per-capacitor
    ''' values, then one _I value. M1 runs from &amp;H3C to &amp;H40, M2 from &amp;H41 to &amp;H45
    ''' and M3 from &amp;H46 to &amp;H4A.
    ''' </summary>
    Private Const LTC3351_ESR_M1_VC1_REG_SUBADDR As Byte = (&H3C)
    Public Const LTC3351_ESR_M1_VC1_REG As UShort = (LTC3351_ESR_M1_VC1_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M1_VC1_SUBADDR As Byte = (&H3C)
    Private Const LTC3351_ESR_M1_VC1_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M1_VC1_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M1_VC1_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M1_VC1 As UShort = (LTC3351_ESR_M1_VC1_OFFSET << 12) Or (LTC3351_ESR_M1_VC1_SUBADDR << 8) Or (LTC3351_ESR_M1_VC1_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M1_VC2_REG_SUBADDR As Byte = (&H3D)
    Public Const LTC3351_ESR_M1_VC2_REG As UShort = (LTC3351_ESR_M1_VC2_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M1_VC2_SUBADDR As Byte = (&H3D)
    Private Const LTC3351_ESR_M1_VC2_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M1_VC2_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M1_VC2_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M1_VC2 As UShort = (LTC3351_ESR_M1_VC2_OFFSET << 12) Or (LTC3351_ESR_M1_VC2_SUBADDR << 8) Or (LTC3351_ESR_M1_VC2_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M1_VC3_REG_SUBADDR As Byte = (&H3E)
    Public Const LTC3351_ESR_M1_VC3_REG As UShort = (LTC3351_ESR_M1_VC3_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M1_VC3_SUBADDR As Byte = (&H3E)
    Private Const LTC3351_ESR_M1_VC3_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M1_VC3_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M1_VC3_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M1_VC3 As UShort = (LTC3351_ESR_M1_VC3_OFFSET << 12) Or (LTC3351_ESR_M1_VC3_SUBADDR << 8) Or (LTC3351_ESR_M1_VC3_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M1_VC4_REG_SUBADDR As Byte = (&H3F)
    Public Const LTC3351_ESR_M1_VC4_REG As UShort = (LTC3351_ESR_M1_VC4_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M1_VC4_SUBADDR As Byte = (&H3F)
    Private Const LTC3351_ESR_M1_VC4_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M1_VC4_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M1_VC4_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M1_VC4 As UShort = (LTC3351_ESR_M1_VC4_OFFSET << 12) Or (LTC3351_ESR_M1_VC4_SUBADDR << 8) Or (LTC3351_ESR_M1_VC4_SIZE - 1 << 8)

    ''' <summary>
    ''' ESR_M1_I at &amp;H40 closes the M1 group, with descriptor &amp;H0F40. Bit 6 of the command
    ''' code is set here, still within the low byte.
    ''' </summary>
    Private Const LTC3351_ESR_M1_I_REG_SUBADDR As Byte = (&H40)
    Public Const LTC3351_ESR_M1_I_REG As UShort = (LTC3351_ESR_M1_I_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M1_I_SUBADDR As Byte = (&H40)
    Private Const LTC3351_ESR_M1_I_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M1_I_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M1_I_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M1_I As UShort = (LTC3351_ESR_M1_I_OFFSET << 12) Or (LTC3351_ESR_M1_I_SUBADDR << 8) Or (LTC3351_ESR_M1_I_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M2_VC1_REG_SUBADDR As Byte = (&H41)
    Public Const LTC3351_ESR_M2_VC1_REG As UShort = (LTC3351_ESR_M2_VC1_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M2_VC1_SUBADDR As Byte = (&H41)
    Private Const LTC3351_ESR_M2_VC1_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M2_VC1_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M2_VC1_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M2_VC1 As UShort = (LTC3351_ESR_M2_VC1_OFFSET << 12) Or (LTC3351_ESR_M2_VC1_SUBADDR << 8) Or (LTC3351_ESR_M2_VC1_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M2_VC2_REG_SUBADDR As Byte = (&H42)
    Public Const LTC3351_ESR_M2_VC2_REG As UShort = (LTC3351_ESR_M2_VC2_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M2_VC2_SUBADDR As Byte = (&H42)
    Private Const LTC3351_ESR_M2_VC2_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M2_VC2_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M2_VC2_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M2_VC2 As UShort = (LTC3351_ESR_M2_VC2_OFFSET << 12) Or (LTC3351_ESR_M2_VC2_SUBADDR << 8) Or (LTC3351_ESR_M2_VC2_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M2_VC3_REG_SUBADDR As Byte = (&H43)
    Public Const LTC3351_ESR_M2_VC3_REG As UShort = (LTC3351_ESR_M2_VC3_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M2_VC3_SUBADDR As Byte = (&H43)
    Private Const LTC3351_ESR_M2_VC3_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M2_VC3_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M2_VC3_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M2_VC3 As UShort = (LTC3351_ESR_M2_VC3_OFFSET << 12) Or (LTC3351_ESR_M2_VC3_SUBADDR << 8) Or (LTC3351_ESR_M2_VC3_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M2_VC4_REG_SUBADDR As Byte = (&H44)
    Public Const LTC3351_ESR_M2_VC4_REG As UShort = (LTC3351_ESR_M2_VC4_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M2_VC4_SUBADDR As Byte = (&H44)
    Private Const LTC3351_ESR_M2_VC4_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M2_VC4_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M2_VC4_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M2_VC4 As UShort = (LTC3351_ESR_M2_VC4_OFFSET << 12) Or (LTC3351_ESR_M2_VC4_SUBADDR << 8) Or (LTC3351_ESR_M2_VC4_SIZE - 1 << 8)

    ''' <summary>
    ''' ESR_M2_I at &amp;H45 closes the M2 group, with descriptor &amp;H0F45.
    ''' </summary>
    Private Const LTC3351_ESR_M2_I_REG_SUBADDR As Byte = (&H45)
    Public Const LTC3351_ESR_M2_I_REG As UShort = (LTC3351_ESR_M2_I_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M2_I_SUBADDR As Byte = (&H45)
    Private Const LTC3351_ESR_M2_I_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M2_I_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M2_I_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M2_I As UShort = (LTC3351_ESR_M2_I_OFFSET << 12) Or (LTC3351_ESR_M2_I_SUBADDR << 8) Or (LTC3351_ESR_M2_I_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M3_VC1_REG_SUBADDR As Byte = (&H46)
    Public Const LTC3351_ESR_M3_VC1_REG As UShort = (LTC3351_ESR_M3_VC1_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M3_VC1_SUBADDR As Byte = (&H46)
    Private Const LTC3351_ESR_M3_VC1_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M3_VC1_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M3_VC1_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M3_VC1 As UShort = (LTC3351_ESR_M3_VC1_OFFSET << 12) Or (LTC3351_ESR_M3_VC1_SUBADDR << 8) Or (LTC3351_ESR_M3_VC1_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M3_VC2_REG_SUBADDR As Byte = (&H47)
    Public Const LTC3351_ESR_M3_VC2_REG As UShort = (LTC3351_ESR_M3_VC2_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M3_VC2_SUBADDR As Byte = (&H47)
    Private Const LTC3351_ESR_M3_VC2_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M3_VC2_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M3_VC2_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M3_VC2 As UShort = (LTC3351_ESR_M3_VC2_OFFSET << 12) Or (LTC3351_ESR_M3_VC2_SUBADDR << 8) Or (LTC3351_ESR_M3_VC2_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M3_VC3_REG_SUBADDR As Byte = (&H48)
    Public Const LTC3351_ESR_M3_VC3_REG As UShort = (LTC3351_ESR_M3_VC3_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M3_VC3_SUBADDR As Byte = (&H48)
    Private Const LTC3351_ESR_M3_VC3_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M3_VC3_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M3_VC3_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M3_VC3 As UShort = (LTC3351_ESR_M3_VC3_OFFSET << 12) Or (LTC3351_ESR_M3_VC3_SUBADDR << 8) Or (LTC3351_ESR_M3_VC3_SIZE - 1 << 8)

    Private Const LTC3351_ESR_M3_VC4_REG_SUBADDR As Byte = (&H49)
    Public Const LTC3351_ESR_M3_VC4_REG As UShort = (LTC3351_ESR_M3_VC4_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M3_VC4_SUBADDR As Byte = (&H49)
    Private Const LTC3351_ESR_M3_VC4_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M3_VC4_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M3_VC4_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M3_VC4 As UShort = (LTC3351_ESR_M3_VC4_OFFSET << 12) Or (LTC3351_ESR_M3_VC4_SUBADDR << 8) Or (LTC3351_ESR_M3_VC4_SIZE - 1 << 8)

    ''' <summary>
    ''' ESR_M3_I at &amp;H4A is the last register before the gap, with descriptor &amp;H0F4A.
    ''' </summary>
    Private Const LTC3351_ESR_M3_I_REG_SUBADDR As Byte = (&H4A)
    Public Const LTC3351_ESR_M3_I_REG As UShort = (LTC3351_ESR_M3_I_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    Private Const LTC3351_ESR_M3_I_SUBADDR As Byte = (&H4A)
    Private Const LTC3351_ESR_M3_I_SIZE As Byte = (&H10)
    Private Const LTC3351_ESR_M3_I_OFFSET As Byte = (&H0)
    Private Const LTC3351_ESR_M3_I_MASK As UShort = &HFFFF
    Public Const LTC3351_ESR_M3_I As UShort = (LTC3351_ESR_M3_I_OFFSET << 12) Or (LTC3351_ESR_M3_I_SUBADDR << 8) Or (LTC3351_ESR_M3_I_SIZE - 1 << 8)

    ''' <summary>
    ''' Descriptor &amp;H0F50.
    ''' </summary>
    Private Const LTC3351_REV_REG_SUBADDR As Byte = (&H50)
    ''' <summary>
    ''' Command code &amp;H50. No register from &amp;H4B to &amp;H4F is defined in this map.
    ''' </summary>
    Public Const LTC3351_REV_REG As UShort = (LTC3351_REV_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' REV_CODE spans all 16 bits, so its descriptor is also &amp;H0F50 and a read returns the
    ''' whole register.
    ''' </summary>
    Private Const LTC3351_REV_CODE_SUBADDR As Byte = (&H50)
    Private Const LTC3351_REV_CODE_SIZE As Byte = (&H10)
    Private Const LTC3351_REV_CODE_OFFSET As Byte = (&H0)
    Private Const LTC3351_REV_CODE_MASK As UShort = &HFFFF
    Public Const LTC3351_REV_CODE As UShort = (LTC3351_REV_CODE_OFFSET << 12) Or (LTC3351_REV_CODE_SUBADDR << 8) Or (LTC3351_REV_CODE_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;H54, with descriptor &amp;H0F54. No register from &amp;H51 to &amp;H53 is
    ''' defined in this map.
    ''' </summary>
    Private Const LTC3351_NEXT_ICHRG_CONTROL_TEST_CURRENT_SUBADDR As Byte = (&H54)
    ''' <summary>
    ''' A whole-register descriptor like the _REG constants, despite the missing _REG suffix. It
    ''' holds width 16 and starting bit 0 at command code &amp;H54, as does its field NEXT_ESR_I.
    ''' </summary>
    Public Const LTC3351_NEXT_ICHRG_CONTROL_TEST_CURRENT As UShort = (LTC3351_NEXT_ICHRG_CONTROL_TEST_CURRENT_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' NEXT_ESR_I also comes out as &amp;H0F54, so the two names are interchangeable in both access
    ''' methods.
    ''' </summary>
    Private Const LTC3351_NEXT_ESR_I_SUBADDR As Byte = (&H54)
    Private Const LTC3351_NEXT_ESR_I_SIZE As Byte = (&H10)
    Private Const LTC3351_NEXT_ESR_I_OFFSET As Byte = (&H0)
    Private Const LTC3351_NEXT_ESR_I_MASK As UShort = &HFFFF
    Public Const LTC3351_NEXT_ESR_I As UShort = (LTC3351_NEXT_ESR_I_OFFSET << 12) Or (LTC3351_NEXT_ESR_I_SUBADDR << 8) Or (LTC3351_NEXT_ESR_I_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;HED, with whole-register descriptor &amp;H0FED. A read through it also
    ''' returns the bits above the two-bit NUM_CAPS field.
    ''' </summary>
    Private Const LTC3351_NUM_CAPS_REG_SUBADDR As Byte = (&HED)
    ''' <summary>
    ''' Command code &amp;HED, the highest-but-one used. get_subaddr keeps only the low byte, so no
    ''' command code above &amp;HFF can be described.
    ''' </summary>
    Public Const LTC3351_NUM_CAPS_REG As UShort = (LTC3351_NUM_CAPS_REG_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' NUM_CAPS stores width 2 as 1 in bits 8-11, so its descriptor is &amp;H00ED Or &amp;H0100 =
    ''' &amp;H01ED. get_size reads the 1 and adds 1.
    ''' </summary>
    Private Const LTC3351_NUM_CAPS_SUBADDR As Byte = (&HED)
    Private Const LTC3351_NUM_CAPS_SIZE As Byte = (&H2)
    Private Const LTC3351_NUM_CAPS_OFFSET As Byte = (&H0)
    ''' <summary>
    ''' For width 2 at bit 0, get_mask starts at &amp;H1, and one loop pass gives &amp;H1 Or &amp;H2
    ''' = &amp;H3. A register value of &amp;H0006 reads back as &amp;H0006 And &amp;H3 = 2.
    ''' </summary>
    Private Const LTC3351_NUM_CAPS_MASK As UShort = &H3
    ''' <summary>
    ''' Two-bit field, so it reads back as 0 to 3.
    ''' </summary>
    Public Const LTC3351_NUM_CAPS As UShort = (LTC3351_NUM_CAPS_OFFSET << 12) Or (LTC3351_NUM_CAPS_SUBADDR << 8) Or (LTC3351_NUM_CAPS_SIZE - 1 << 8)

    ''' <summary>
    ''' Command code &amp;HEE. Its descriptor &amp;H0FEE is the largest whole-register descriptor in
    ''' this map.
    ''' </summary>
    Private Const LTC3351_SYS_STATUS_SUBADDR As Byte = (&HEE)
    ''' <summary>
    ''' Whole-register descriptor for &amp;HEE, the highest command code in this map. The name has
    ''' no _REG suffix, but the descriptor reads all 16 bits.
    ''' </summary>
    Public Const LTC3351_SYS_STATUS As UShort = (LTC3351_SYS_STATUS_SUBADDR << 8) Or (&H10 - 1 << 8)
    ''' <summary>
    ''' STEPDOWN_MODE at bit 0 has descriptor &amp;H00EE, which is just the command code, because
    ''' width 1 and offset 0 both encode as zero.
    ''' </summary>
    Private Const LTC3351_STEPDOWN_MODE_SUBADDR As Byte = (&HEE)
    Private Const LTC3351_STEPDOWN_MODE_SIZE As Byte = (&H1)
    Private Const LTC3351_STEPDOWN_MODE_OFFSET As Byte = (&H0)
    Private Const LTC3351_STEPDOWN_MODE_MASK As UShort = &H1
    ''' <summary>
    ''' Status fields of &amp;HEE occupy bits 0-5, 7-9 and 11. Bits 6, 10 and 12-15 have no field
    ''' here.
    ''' </summary>
    Public Const LTC3351_STEPDOWN_MODE As UShort = (LTC3351_STEPDOWN_MODE_OFFSET << 12) Or (LTC3351_STEPDOWN_MODE_SUBADDR << 8) Or (LTC3351_STEPDOWN_MODE_SIZE - 1 << 8)

    ''' <summary>
    ''' STEPUP_MODE at bit 1 has descriptor &amp;H10EE. The fields from here through CAPPG follow on
    ''' at bits 2 to 5, with descriptors &amp;H20EE to &amp;H50EE.
    ''' </summary>
    Private Const LTC3351_STEPUP_MODE_SUBADDR As Byte = (&HEE)
    Private Const LTC3351_STEPUP_MODE_SIZE As Byte = (&H1)
    Private Const LTC3351_STEPUP_MODE_OFFSET As Byte = (&H1)
    Private Const LTC3351_STEPUP_MODE_MASK As UShort = &H2
    Public Const LTC3351_STEPUP_MODE As UShort = (CUShort(LTC3351_STEPUP_MODE_OFFSET) << 12) Or (LTC3351_STEPUP_MODE_SUBADDR << 8) Or (LTC3351_STEPUP_MODE_SIZE - 1 << 8)

    Private Const LTC3351_CHRG_CV_SUBADDR As Byte = (&HEE)
    Private Const LTC3351_CHRG_CV_SIZE As Byte = (&H1)
    Private Const LTC3351_CHRG_CV_OFFSET As Byte = (&H2)
    Private Const LTC3351_CHRG_CV_MASK As UShort = &H4
    Public Const LTC3351_CHRG_CV As UShort = (CUShort(LTC3351_CHRG_CV_OFFSET) << 12) Or (LTC3351_CHRG_CV_SUBADDR << 8) Or (LTC3351_CHRG_CV_SIZE - 1 << 8)

    Private Const LTC3351_CHRG_UVLO_SUBADDR As Byte = (&HEE)
    Private Const LTC3351_CHRG_UVLO_SIZE As Byte = (&H1)
    Private Const LTC3351_CHRG_UVLO_OFFSET As Byte = (&H3)
    Private Const LTC3351_CHRG_UVLO_MASK As UShort = &H8
    Public Const LTC3351_CHRG_UVLO As UShort = (CUShort(LTC3351_CHRG_UVLO_OFFSET) << 12) Or (LTC3351_CHRG_UVLO_SUBADDR << 8) Or (LTC3351_CHRG_UVLO_SIZE - 1 << 8)

    Private Const LTC3351_CHRG_INPUT_ILIM_SUBADDR As Byte = (&HEE)
    Private Const LTC3351_CHRG_INPUT_ILIM_SIZE As Byte = (&H1)
    Private Const LTC3351_CHRG_INPUT_ILIM_OFFSET As Byte = (&H4)
    Private Const LTC3351_CHRG_INPUT_ILIM_MASK As UShort = &H10
    Public Const LTC3351_CHRG_INPUT_ILIM As UShort = (CUShort(LTC3351_CHRG_INPUT_ILIM_OFFSET) << 12) Or (LTC3351_CHRG_INPUT_ILIM_SUBADDR << 8) Or (LTC3351_CHRG_INPUT_ILIM_SIZE - 1 << 8)

    Private Const LTC3351_CAPPG_SUBADDR As Byte = (&HEE)
    Private Const LTC3351_CAPPG_SIZE As Byte = (&H1)
    Private Const LTC3351_CAPPG_OFFSET As Byte = (&H5)
    Private Const LTC3351_CAPPG_MASK As UShort = &H20
    Public Const LTC3351_CAPPG As UShort = (CUShort(LTC3351_CAPPG_OFFSET) << 12) Or (LTC3351_CAPPG_SUBADDR << 8) Or (LTC3351_CAPPG_SIZE - 1 << 8)

    ''' <summary>
    ''' BOOST_EN, BUCK_EN and CHRG_CI sit at bits 7, 8 and 9, with descriptors &amp;H70EE,
    ''' &amp;H80EE and &amp;H90EE.
    ''' </summary>
    Private Const LTC3351_BOOST_EN_SUBADDR As Byte = (&HEE)
    Private Const LTC3351_BOOST_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_BOOST_EN_OFFSET As Byte = (&H7)
    Private Const LTC3351_BOOST_EN_MASK As UShort = &H80
    ''' <summary>
    ''' Bit 7. Bit 6 of this register is skipped.
    ''' </summary>
    Public Const LTC3351_BOOST_EN As UShort = (CUShort(LTC3351_BOOST_EN_OFFSET) << 12) Or (LTC3351_BOOST_EN_SUBADDR << 8) Or (LTC3351_BOOST_EN_SIZE - 1 << 8)

    Private Const LTC3351_BUCK_EN_SUBADDR As Byte = (&HEE)
    Private Const LTC3351_BUCK_EN_SIZE As Byte = (&H1)
    Private Const LTC3351_BUCK_EN_OFFSET As Byte = (&H8)
    Private Const LTC3351_BUCK_EN_MASK As UShort = &H100
    Public Const LTC3351_BUCK_EN As UShort = (CUShort(LTC3351_BUCK_EN_OFFSET) << 12) Or (LTC3351_BUCK_EN_SUBADDR << 8) Or (LTC3351_BUCK_EN_SIZE - 1 << 8)

    Private Const LTC3351_CHRG_CI_SUBADDR As Byte = (&HEE)
    Private Const LTC3351_CHRG_CI_SIZE As Byte = (&H1)
    Private Const LTC3351_CHRG_CI_OFFSET As Byte = (&H9)
    Private Const LTC3351_CHRG_CI_MASK As UShort = &H200
    Public Const LTC3351_CHRG_CI As UShort = (CUShort(LTC3351_CHRG_CI_OFFSET) << 12) Or (LTC3351_CHRG_CI_SUBADDR << 8) Or (LTC3351_CHRG_CI_SIZE - 1 << 8)

    ''' <summary>
    ''' VINGD has descriptor &amp;HB0EE and mask &amp;H800. It is the highest field of &amp;HEE, and
    ''' a read returns (value And &amp;H800) &gt;&gt; 11.
    ''' </summary>
    Private Const LTC3351_VINGD_SUBADDR As Byte = (&HEE)
    Private Const LTC3351_VINGD_SIZE As Byte = (&H1)
    Private Const LTC3351_VINGD_OFFSET As Byte = (&HB)
    Private Const LTC3351_VINGD_MASK As UShort = &H800
    ''' <summary>
    ''' Bit 11. Bit 10 of this register is skipped.
    ''' </summary>
    Public Const LTC3351_VINGD As UShort = (CUShort(LTC3351_VINGD_OFFSET) << 12) Or (LTC3351_VINGD_SUBADDR << 8) Or (LTC3351_VINGD_SIZE - 1 << 8)

    ''' <summary>
    ''' Board values kept as Double. Nothing in this class reads them, so changing them leaves
    ''' register reads and writes untouched.
    ''' </summary>
    Public Const RSNSI As Double = 0.016
    ''' <summary>
    ''' These are Public Const values, so .NET compilers copy them into any assembly that uses them,
    ''' at that assembly's compile time. The same holds for every Public Const descriptor above: a
    ''' change made here reaches other assemblies only after they are rebuilt.
    ''' </summary>
    Public Const RSNSC As Double = 0.006

    Public Const RTST As Double = 121.0
    Public Const RT As Double = 71500.0
    ''' <summary>
    ''' A Double, separate from the one-bit CTL_CAP_SCALE register field and its 0 and 1 presets.
    ''' </summary>
    Public Const CTL_CAP_SCALE As Double = 1.0

    ''' <summary>
    ''' Carried through to every callback and never read in this class. The callbacks receive it
    ''' ByRef, so they may change the stored copy.
    ''' </summary>
    Public Structure port_configuration_t
        ''' <summary>
        ''' It is the structure's only member, so copying the structure, as LTC3351_init does,
        ''' copies just this Int32.
        ''' </summary>
        Public file_descriptor As Int32
    End Structure

    ''' <summary>
    ''' Set only by LTC3351_init and passed unchanged to every callback.
    ''' </summary>
    Private addr As Byte

    ''' <summary>
    ''' Read callback: a return value of 0 means success, and any other value is passed back
    ''' unchanged to the caller of this class. On success it must leave the full 16-bit register
    ''' value in data. command_code is the low byte of the descriptor.
    ''' </summary>
    Public Delegate Function smbus_read_register(ByVal addr As Byte, ByVal command_code As Byte, ByRef data As UInt16, ByRef port_configuration As port_configuration_t) As Int32
    ''' <summary>
    ''' Assigned only in LTC3351_init. Each access method calls it exactly once per call, passing
    ''' the stored addr, the command code from the descriptor and the port_configuration field
    ''' ByRef.
    ''' </summary>
    Private read_register As smbus_read_register
    ''' <summary>
    ''' Write callback with the same return convention. It receives the complete new 16-bit register
    ''' value, not just the field.
    ''' </summary>
    Public Delegate Function smbus_write_register(ByVal addr As Byte, ByVal command_code As Byte, ByVal data As UInt16, ByRef port_configuration As port_configuration_t) As Int32
    ''' <summary>
    ''' Called only by LTC3351_read_modify_write_register, and only after a read that returned 0.
    ''' LTC3351_read_register never calls it.
    ''' </summary>
    Private write_register As smbus_write_register

    ''' <summary>
    ''' A Structure, so LTC3351_init stores a copy. Later changes to the caller's variable are not
    ''' seen here. Changes a callback makes through its ByRef parameter land in this copy.
    ''' </summary>
    Private port_configuration As port_configuration_t

    ''' <summary>
    ''' Bits 8-11 hold the width minus one, so the result is 1 to 16. For example, &amp;HF00 gives
    ''' 15 + 1 = 16. Adding the two Bytes cannot overflow, because the sum is at most 16.
    ''' </summary>
    Private Function get_size(ByVal registerinfo As UInt16) As Byte
        ' Get size from the 16 bit registerinfo encoding
        get_size = CByte((registerinfo >> 8) And &HF) + CByte(1)
    End Function

    ''' <summary>
    ''' The low byte is the SMBus command code passed to both callbacks. Bits 8-15 are dropped here.
    ''' </summary>
    Private Function get_subaddr(ByVal registerinfo As UInt16) As Byte
        ' For descriptor &HF023 this gives &H23, and for &H0FED it gives &HED. The command code
        ' fills all eight low bits, so the width and offset bits cannot leak into it.
        Return CByte(&HFF And registerinfo)
    End Function

    ''' <summary>
    ''' Bits 12-15, so the result is 0 to 15. That keeps the later shifts within a UShort.
    ''' </summary>
    Private Function get_offset(ByVal registerinfo As UInt16) As Byte
        ' Get offset from the 16 bit registerinfo encoding
        get_offset = CByte((registerinfo >> 12) And &HF)
    End Function

    ''' <summary>
    ''' Builds size contiguous one bits starting at bit offset. For example, offset 3 with size 1
    ''' gives &amp;H8, offset 0 with size 4 gives &amp;HF, and offset 0 with size 16 gives
    ''' &amp;HFFFF. Any bits that would go past bit 15 are lost. For example, offset 15 with size 2
    ''' gives only &amp;H8000.
    ''' </summary>
    Private Function get_mask(ByVal registerinfo As UInt16) As UInt16
        ' Get bit field mask from the 16 bit registerinfo encoding
        Dim offset As Byte = get_offset(registerinfo)
        ' size is 1 to 16, so the loop below runs 0 to 15 times.
        Dim size As Byte = get_size(registerinfo)
        ' Start with the field's lowest bit. Each pass of the loop adds the next bit above.
        Dim mask As UInt16 = &H1US << offset
        ' When size is 1, the range 1 To 0 is empty, so the mask stays a single bit.
        For i As Byte = 1 To CByte(size - 1)
            ' Each pass ORs the mask with itself shifted left by one, which adds exactly one bit
            ' above the current top. For offset 2 and size 3: &H4, then &H4 Or &H8 = &HC, then &HC
            ' Or &H18 = &H1C. Shifting a UShort left drops bit 15 without raising an overflow,
            ' which is how bits past the top are lost.
            mask = (CUShort(mask) Or CUShort(mask << 1))
        Next
        ' The result has size bits set when offset + size is at most 16, and fewer otherwise. Both
        ' access methods call this on every call, and nothing is cached.
        get_mask = mask
    End Function

    ' Initialize the sbmus functions used to access the device and the dev address
    Public Sub LTC3351_init(ByVal addr As Byte, ByRef read_register As smbus_read_register, ByRef write_register As smbus_write_register, ByRef port_configuration As port_configuration_t)
        ' Nothing is validated here. Calling either access method before this, or with a read or
        ' write callback of Nothing, throws NullReferenceException when the callback is invoked.
        Me.addr = addr
        ' Calling LTC3351_init again replaces all four stored values, and every later access uses
        ' the new ones. No callback is invoked here.
        Me.write_register = write_register
        ' Only the delegate references are kept. The callbacks run on whatever thread calls the
        ' access methods.
        Me.read_register = read_register
        ' Copies the structure. See the note on the port_configuration field.
        Me.port_configuration = port_configuration
    End Sub

    ''' <summary>
    ''' Changes one field and leaves the other bits as last read. It performs the read and the write
    ''' as two separate callback calls, so a change to other bits of the register between them is
    ''' overwritten. data must already fit in the field's width, because it is shifted but not
    ''' masked. Worked example: the register reads &amp;H0012 and the field has offset 3, size 1,
    ''' data 1. Then (&amp;H0012 And Not &amp;H8) Or (1 &lt;&lt; 3) = &amp;H0012 Or &amp;H0008 =
    ''' &amp;H001A is written.
    ''' </summary>
    Public Function LTC3351_read_modify_write_register(ByVal registerinfo As UInt16, ByVal data As UInt16) As Int32
        ' The descriptor is decoded once, up front. The same subaddr goes to both the read and the
        ' write, so both callbacks address the same register.
        Dim subaddr As Byte = get_subaddr(registerinfo)
        ' offset places data at the field's starting bit. For descriptor &H3000 it is 3, so data 1
        ' becomes &H8.
        Dim offset As Byte = get_offset(registerinfo)
        ' With a whole-register descriptor such as &H0F08 this is &HFFFF, so Not mask is 0 and the
        ' value written is data itself. The read still happens first.
        Dim mask As UInt16 = get_mask(registerinfo)

        ' Read current data from the register
        Dim read_valueAsInt32 As Int32
        ' Filled by the read callback through ByRef. It is used only after the check below
        ' confirms the read returned 0.
        Dim current_data As UInt16
        ' The read must come first so the bits outside the field can be preserved.
        read_valueAsInt32 = read_register(addr, subaddr, current_data, port_configuration)
        ' Any nonzero result ends the call before a write, so a failed read never leads to a write
        ' made from an unknown register value.
        If read_valueAsInt32 <> 0 Then
            ' The write step is skipped entirely on this path, so nothing is sent to the register.
            Return read_valueAsInt32
        End If

        ' Clear out the bitfield we're writing to
        ' Update the bitfield with parameter data
        data = (current_data And Not (mask)) Or (data << (offset And &HF))

        ' Write new data to the register
        Return write_register(addr, subaddr, data, port_configuration)
    End Function

    ''' <summary>
    ''' Returns the field right-aligned. For example, with register &amp;H0418 and offset 3, size 1:
    ''' (&amp;H0418 And &amp;H8) &gt;&gt; 3 = 1. With a whole-register descriptor, the value comes
    ''' back unchanged. Check the return value before using data: on failure, data is whatever the
    ''' callback left there, neither masked nor shifted.
    ''' </summary>
    Public Function LTC3351_read_register(ByVal registerinfo As UInt16, ByRef data As UInt16) As Int32
        ' Only subaddr goes to the callback. offset and mask are applied to the result afterwards.
        Dim subaddr As Byte = get_subaddr(registerinfo)
        ' For descriptor &H01ED (NUM_CAPS) offset is 0, and the shift below leaves the value in
        ' place. For &HF024 (MON_RESET) it is 15, and the flag moves down to bit 0.
        Dim offset As Byte = get_offset(registerinfo)
        ' Computed before the read, but used only when the read returns 0.
        Dim mask As UInt16 = get_mask(registerinfo)

        ' Read data from the register
        Dim read_valueAsInt32 As Int32
        ' data is passed straight through ByRef, so the callback writes the raw register into the
        ' caller's variable before masking.
        read_valueAsInt32 = read_register(addr, subaddr, data, port_configuration)
        ' Masking and shifting happen only after a successful read, so failure codes never reach
        ' the field arithmetic.
        If read_valueAsInt32 = 0 Then
            ' Mask and shift
            data = data And mask
            ' Shift after masking, so that bits below the field are already cleared and only the
            ' field's own bits move down to bit 0.
            data = data >> (offset And &HF)
        End If
        ' 0 on success, otherwise the read callback's own code unchanged.
        Return read_valueAsInt32
    End Function

End Class
