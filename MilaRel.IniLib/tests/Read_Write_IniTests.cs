/*
 * Tests for Read_Write_INI that write entries, then check what Read returns, what Delete removes
 * and where the file lives. Each test gets a fresh file through NewIni and uses its own name, so
 * tests do not share entries.
 */
using System;
using System.IO;
using Xunit;

namespace MilaRel.IniLib.Tests
{
    public class Read_Write_IniTests
    {
        private static Read_Write_INI NewIni(string name)
        {
            var ini = new Read_Write_INI(name);
            // Deleting any file left at this path from an earlier run means each test starts with
            // no entries.
            File.Delete(ini.GetFullPath);
            return ini;
        }

        [Fact]
        public void WriteThenReadGivesTheValuesBack()
        {
            var ini = NewIni("write_read");
            ini.Write("default_comport", "comport", "COM1");
            // The integer 9600 is expected to read back as the string "9600".
            ini.Write("default_comport", "baudrate", 9600);
            // Writing comport a second time is expected to replace COM1 rather than add a second
            // entry.
            ini.Write("default_comport", "comport", "/dev/ttyS0");

            Assert.Equal("/dev/ttyS0", ini.Read("default_comport", "comport"));
            Assert.Equal("9600", ini.Read("default_comport", "baudrate"));
        }

        [Fact]
        public void MissingKeyGivesTheDefault()
        {
            var ini = NewIni("missing");
            ini.Write("default_comport", "comport", "COM3");

            Assert.Equal("COM1", ini.Read("default_comport", "baudrate", "COM1"));
            Assert.Equal("COM1", ini.Read("other", "comport", "COM1"));
            // With no default passed, a missing key is expected to give null.
            Assert.Null(ini.Read("default_comport", "parity"));
        }

        [Fact]
        public void ReadOfASectionGivesItsKeyNames()
        {
            var ini = NewIni("section");
            ini.Write("default_comport", "comport", "COM1");
            ini.Write("default_comport", "baudrate", 9600);
            ini.Write("other", "parity", 0);

            // Reading a section with no key is expected to give its key names in write order, each
            // followed by a null character, leaving out keys of section "other".
            Assert.Equal("comport\0baudrate\0", ini.Read("default_comport"));
        }

        [Fact]
        public void DeleteRemovesTheKeyOrTheWholeSection()
        {
            var ini = NewIni("delete");
            ini.Write("one", "a", "1");
            ini.Write("one", "b", "2");
            ini.Write("two", "c", "3");

            ini.Delete("one", "a");
            Assert.Equal("gone", ini.Read("one", "a", "gone"));
            Assert.Equal("2", ini.Read("one", "b"));

            ini.Delete("two");
            Assert.DoesNotContain("two", File.ReadAllText(ini.GetFullPath));
            Assert.Equal("2", ini.Read("one", "b"));
        }

        [Fact]
        public void NameBecomesAnIniFileInTheProgramFolder()
        {
            var ini = new Read_Write_INI("servirtport");

            Assert.Equal("servirtport", ini.GetSet_Ini_Name);
            Assert.Equal(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "servirtport.ini"), ini.GetFullPath);

            var byTitle = new Read_Write_INI();
            // The title-based name is not fixed here, so only the folder and the ".ini" suffix are
            // checked.
            Assert.Equal(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, byTitle.GetSet_Ini_Name + ".ini"), byTitle.GetFullPath);
        }
    }
}
