/*
 * Calls the PCIM512 declarations directly, without a form. It checks board numbering, SRAM access,
 * digital output read back on input, and failures past the SRAM end and after CloseBoard.
 */
using PCIM512_Ns;
using Xunit;

public class PCIM512Tests
{
    [Fact]
    public void SramAndDigitalLoopbackThroughTheDeclarations()
    {
        Assert.Equal(PCIM512.NoError, PCIM512.DriverInit());
        Assert.Equal(2, PCIM512.DetectBoards());
        Assert.Equal(PCIM512.BoardNoIsZero, PCIM512.OpenBoard(0, 0));
        Assert.Equal(PCIM512.NoError, PCIM512.OpenBoard(2, 0));
        Assert.Equal(PCIM512.NoError, PCIM512.WriteSramDword(2, 100, 0x12345678));
        // The dword at 100 is stored low byte first, so the word at 102 is its upper half, 0x1234.
        Assert.Equal(PCIM512.NoError, PCIM512.ReadSramWord(2, 102, out short word));
        Assert.Equal(0x1234, word);
        Assert.Equal(PCIM512.NoError, PCIM512.WriteToDo(2, unchecked((short)0xA5C3)));
        Assert.Equal(PCIM512.NoError, PCIM512.ReadFromDi(2, out short di));
        Assert.Equal(unchecked((short)0xA5C3), di);
        Assert.NotEqual(PCIM512.NoError, PCIM512.ReadSramByte(2, 512 * 1024, out byte _));
        PCIM512.CloseBoard(2);
        Assert.NotEqual(PCIM512.NoError, PCIM512.ReadSramDword(2, 100, out int _));
    }
}
