using System;
using System.ComponentModel;
using System.Runtime.InteropServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace MilaRel.IniLib
{
	public class Read_Write_INI
	{
		// Initialization files are primarily used to bootstrap the initialization of other components.
		// Information in initialization files is usually read at start-up and becomes immutable. You
		// can read from or write to this file using Microsoft Windows API calls.
		// http://msdn.microsoft.com/library/default.asp?url=/library/en-us/sysinfo/base/registry.asp
		// ^above is the starting place from which these APIs were culled.

		// Use these APIs with caution because Microsofts specs outline limitations and guidelines to their
		// use. A few of the more important things to keep in mind when reading/writing INI entries are
		// that they are buffered when written, nonbuffered when read. Depending on the value of nSize(?),
		// WritePrivateProfileString can delete related sections and profile section names, and invalidate
		// the cache of profile data. Another example is that if you are going to read from the same
		// initialization file immediately after you write to it, you should call the
		// WritePrivateProfileString function to flush the cache.
		// http://msdn.microsoft.com/library/default.asp?url=/library/en-us/sysinfo/base/using_profile_files.asp

		[DllImport("kernel32", EntryPoint = "WritePrivateProfileStringW", SetLastError = true, CharSet = CharSet.Unicode, ExactSpelling = true)]
		private static extern int WritePrivateProfileString([MarshalAs(UnmanagedType.VBByRefStr)] ref string lpApplicationName, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpKeyName, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpString, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpFileName);
		[DllImport("kernel32", EntryPoint = "GetPrivateProfileStringW", SetLastError = true, CharSet = CharSet.Unicode, ExactSpelling = true)]
		private static extern int GetPrivateProfileString([MarshalAs(UnmanagedType.VBByRefStr)] ref string lpApplicationName, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpKeyName, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpDefault, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpReturnedString, int nSize, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpFileName);
		// Null arguments go as IntPtr.Zero: Mono's marshaller throws on a null VBByRefStr after the call.
		[DllImport("kernel32", EntryPoint = "GetPrivateProfileStringW", SetLastError = true, CharSet = CharSet.Unicode, ExactSpelling = true)]
		private static extern int GetPrivateProfileString([MarshalAs(UnmanagedType.VBByRefStr)] ref string lpApplicationName, IntPtr lpKeyName, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpDefault, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpReturnedString, int nSize, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpFileName);
		[DllImport("kernel32", EntryPoint = "WritePrivateProfileStringW", SetLastError = true, CharSet = CharSet.Unicode, ExactSpelling = true)]
		private static extern int WritePrivateProfileString([MarshalAs(UnmanagedType.VBByRefStr)] ref string lpApplicationName, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpKeyName, IntPtr lpString, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpFileName);
		[DllImport("kernel32", EntryPoint = "WritePrivateProfileStringW", SetLastError = true, CharSet = CharSet.Unicode, ExactSpelling = true)]
		private static extern int WritePrivateProfileString([MarshalAs(UnmanagedType.VBByRefStr)] ref string lpApplicationName, IntPtr lpKeyName, IntPtr lpString, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpFileName);

        [Browsable(true), Description("Copyrights & Credentials"), Category("Author Credits")]
        public string CopyRight { get { return m_copyright; } }
        private string m_copyright;

        [Category("Author Credits"), Description("DLL Version"), Browsable(true)]
        public string Version { get { return m_version; } }
        private string m_version;

        // you'll need to expand this class to support your projects as you see fit.
        public Read_Write_INI()
        {
            // class library constructor
            this.m_copyright = My.MyProject.Application.Info.Copyright;
            this.m_version = My.MyProject.Application.Info.Version.ToString();
            // Going through the setter builds sPath from the application's title.
            this.GetSet_Ini_Name = My.MyProject.Application.Info.Title;
        }
        public Read_Write_INI(string iniName)
        {
            // class library constructor
            this.m_copyright = My.MyProject.Application.Info.Copyright;
            this.m_version = My.MyProject.Application.Info.Version.ToString();
            this.ini_path_name = My.MyProject.Application.Info.Title;
            // Going through the setter is what builds sPath. For example, "app" becomes "app.ini"
            // in the application directory.
            this.GetSet_Ini_Name = iniName;
        }

        private string sPath;
        private string ini_path_name;

        public string GetSet_Ini_Name
        {
            get { return ini_path_name; }
            set
            {
                ini_path_name = value;
                // The file is always placed in the application directory. The ".ini" extension is
                // always appended, so a name that already ends in ".ini" becomes "x.ini.ini".
                sPath = System.IO.Path.Combine(My.MyProject.Application.Info.DirectoryPath, ini_path_name + ".ini");
            }
        }
        public string GetFullPath
        {
            get { return this.sPath; }
        }


        public object ShowWriteIniSample
        {
            get
            {
                return "[myINIWriter.Write('default_comport', 'comport', CType(cboPorts.SelectedItem, String).ToString & vbNewLine)]";
            }
        }
        public object ShowReadIniSample
        {
            get
            {
                return "[cboPorts.SelectedItem = myINIReader.Read('default_comport', 'comport', 'COM1')]";
            }
        }

		public object Read(string SectionName, string KeyName, string DefaultValue) {
			int x = 0;
			object objReturn = null;
			// This is a fixed 1024-character buffer. The API copies at most 1023 characters plus a
			// terminating null, so longer values come back truncated.
			string sRtn = Strings.Space(1024);
			if (KeyName == null)
				x = GetPrivateProfileString(ref SectionName, IntPtr.Zero, ref DefaultValue, ref sRtn, sRtn.Length, ref this.sPath);
			else
				x = GetPrivateProfileString(ref SectionName, ref KeyName, ref DefaultValue, ref sRtn, sRtn.Length, ref this.sPath);
			// A zero count means nothing was copied. This happens for an empty stored value as
			// well as for a missing entry with an empty default, so the caller cannot tell these
			// two cases apart.
			if (x > 0) {
				objReturn = sRtn.Substring(0, x);
			} else {
				objReturn = null;
			}
			return objReturn;
		}

		public string Read(string SectionName, string KeyName) {
			return Conversions.ToString(Read(SectionName, KeyName, ""));
		}

		/// <summary>
		/// A null key makes the API return every key name in the section, each ending in a null
		/// character. Those separators are kept in the result, and the list is cut off at the
		/// 1024-character buffer.
		/// </summary>
		public string Read(string SectionName) {
			return Conversions.ToString(Read(SectionName, null, ""));
		}

		public void Write(string SectionName, string KeyName, object TheValue) {
			// The value is converted to text using Visual Basic conversion rules before it is
			// written.
			string sValue = Conversions.ToString(TheValue);
			WritePrivateProfileString(ref SectionName, ref KeyName, ref sValue, ref this.sPath);
		}
		public void Delete(string SectionName, string KeyName) {
			// A null value string tells the API to remove this key from the section.
			WritePrivateProfileString(ref SectionName, ref KeyName, IntPtr.Zero, ref this.sPath);
		}
		public void Delete(string SectionName) {
			// A null key name tells the API to remove the whole section with all its keys.
			WritePrivateProfileString(ref SectionName, IntPtr.Zero, IntPtr.Zero, ref this.sPath);
		}
	}
}
