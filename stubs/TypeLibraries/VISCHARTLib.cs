// Stand-in for the engine's VISCHARTLib (chart control) type library, which no registry serves:
// the interfaces that beldeTo names, with the members of IFensaraChart that
// VisChartControl16Class implements explicitly.
namespace VISCHARTLib
{
	using System.Runtime.InteropServices;

	public interface IVisChartControl { }

	public interface IFensaraChart
	{
		void ExportChart([In, MarshalAs(UnmanagedType.BStr)] string fileName, [In, MarshalAs(UnmanagedType.BStr)] string formatName);
		void SetXML_UTF16([MarshalAs(UnmanagedType.BStr)] string xml);
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXML_UTF16();
		void ExportImage([MarshalAs(UnmanagedType.BStr)] string file, int type, int y, int x);
		void SetSize([In] int width, [In] int height);
		void GetWidth([Out] out int nWidth);
		void GetHeight([Out] out int nHeight);
	}
}
