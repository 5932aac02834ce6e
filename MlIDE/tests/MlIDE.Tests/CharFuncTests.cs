using System.IO;
using System.Text;
using Xunit;

namespace MlIDE.Tests
{
    public class CharFuncTests
    {
        [Theory]
        [InlineData(new byte[] { 0x61, 0x00, 0x62, 0x00 }, 1200)] // UTF-16: a zero after an ASCII byte
        [InlineData(new byte[] { 0x01, 0x41, 0x42 }, 0)] // a control byte without such a zero
        [InlineData(new byte[] { 0x1B, 0x24, 0x42, 0x24, 0x22 }, 50220)] // ISO-2022-JP escape
        [InlineData(new byte[] { 0x1B, 0x80 }, 20127)] // ESC then a high byte
        [InlineData(new byte[] { 0x82, 0xA0, 0x82, 0xA2 }, 932)] // Shift_JIS scores highest
        [InlineData(new byte[] { 0xA4, 0xA2, 0xA4, 0xA4 }, 51932)] // EUC-JP scores highest
        [InlineData(new byte[] { 0xE3, 0x81, 0x82 }, 65001)] // UTF-8 3, Shift_JIS 2
        [InlineData(new byte[] { 0x61, 0x62, 0x63 }, 0)] // a tie: all scores zero
        public void GetCodeGuessesTheEncoding(byte[] bytes, int codePage)
        {
            Encoding found = CharFunc.GetCode(bytes);
            Assert.Equal(codePage, found == null ? 0 : found.CodePage);
        }
    }

    public class FileTests
    {
        [Fact]
        public void SaveTextWritesShiftJisThatLoadTextReadsBack()
        {
            string path = Path.GetTempFileName();
            var file = new File();
            Assert.True(file.SaveText(path, "日本語のテキスト"));
            Assert.Equal(Encoding.GetEncoding("shift_jis").GetBytes("日本語のテキスト"), System.IO.File.ReadAllBytes(path));
            Assert.Equal("日本語のテキスト", file.LoadText(path));
            System.IO.File.WriteAllText(path, "plain");
            Assert.Equal("plain", file.LoadText(path));
        }
    }
}
