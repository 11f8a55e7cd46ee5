using System;
using System.Collections;
using System.Diagnostics;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;
using System.IO;
using System.Management;
using System.Text.RegularExpressions;
using System.Threading;
using System.Windows.Forms;
using Microsoft.Win32;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace Restore_Point_Creator.My
{
	[System.CodeDom.Compiler.GeneratedCode("MyTemplate", "10.0.0.0")]
	[System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
	public partial class CmsTypeflags : 
		Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase
	{
		public string Dtm;
		public LanguageBand WaitWindow;

		public void Get(bool position, string value)
		{
			int Id = 0;
			new SystemRestore();
			int getback;
			int lastPoint = EventRegistration.LastRestorePoint();
			int restorePointType;

			if (Environment.OSVersion.ToString().Contains(ItemImplPrinter.Timer)) {
				restorePointType = 7;
			} else {
				restorePointType = 16;
			}

			long sequence = Id;
			getback = SystemRestore.Find(value, (EventDataMetadata) restorePointType, ref sequence);
			Id = checked((int) sequence);

			SystemRestore.GetRender(Id);

			if ((WaitWindow != null))
			{
				while (getback == 0 && EventRegistration.LastRestorePoint() == lastPoint)
				{
					Thread.Sleep(500);
				}
				WaitWindow.Close();
				WaitWindow.Dispose();
			}

			if (position) {
				string title = Search.Set;
				if (getback != 0)
				{
					string message;
					switch (getback)
					{
						case 112:
							message = OffsetJulianView.Locale;
							break;
						case 1359:
							message = ParametersSpecialHolder.PanelNormal;
							break;
						case 13:
							message = ObjectTypeState.Grip;
							break;
						case 1460:
							message = News.Source;
							break;
						case 1058:
							message = TreatCert.Array;
							break;
						case 10:
							message = CallbackItem.Include;
							break;
						default:
							message = SwitchServer.Transform;
							break;
					}
					Interaction.MsgBox(message, MsgBoxStyle.Critical, title);
				}
			}
		}

		public int Add()
		{
			ManagementObjectSearcher pathObject = new ManagementObjectSearcher(Assembly.Null, Store.Argument);
			ArrayList array = new ArrayList();

			if ((pathObject.Get().Count == 0))
			{
				pathObject.Dispose();
				return 0;
			}

			foreach (ManagementObject item in pathObject.Get())
			{
				if ((Operators.CompareString(item[InformationThrow.Data].ToString(), SelectedKoreanStore.Discretionary, false) == 0))
				{
					array.Add(item[Result.DataState].ToString());
				}
			}
			pathObject.Dispose();

			if ((array.Count == 0))
			{
				return 0;
			}

			return int.Parse(Conversions.ToString(array[checked(array.Count - 1)]));
		}

		public void Scale()
		{
			ManagementObjectSearcher pathObject = new ManagementObjectSearcher(Assembly.Null, Store.Argument);
			short num = 0;
			StreamWriter loggerist = null;
			bool logStatus;

			string fun = Conversions.ToString(Registry.LocalMachine.OpenSubKey(MetadataSeparator.Name).GetValue(FieldUri.Response, Sparse.Paint));
			fun = fun.Trim();
			string typ = Conversions.ToString(Registry.LocalMachine.OpenSubKey(MetadataSeparator.Name, false).GetValue(StackTarget.Type, 15));
			typ = typ.Trim();

			if (!Regex.IsMatch(typ, AttributeMutex.String, RegexOptions.Multiline))
			{
				return;
			}

			short typrcp = short.Parse(Conversions.ToString(Registry.LocalMachine.OpenSubKey(MetadataSeparator.Name, false).GetValue(StackTarget.Type, 15)));

			if (((Operators.CompareString(fun.ToLower().Trim(), StyleCombo.Access, false) == 0) | (Operators.CompareString(fun.ToLower().Trim(), Permission.Existing, false) == 0)))
			{
				logStatus = bool.Parse(fun.Trim());
			}
			else
			{
				logStatus = true;
			}

			if ((logStatus))
			{
				if (!File.Exists(Dtm))
				{
					EventRegistration.Validating(Dtm);
				}

				loggerist = new StreamWriter(Dtm, true);
				loggerist.WriteLine(AttributeAddress.Shim, DateAndTime.Now.ToString());
			}

			foreach (ManagementObject rpobj in pathObject.Get())
			{
				Match Exegd = CleanupTextIdn.Level.Match(Conversions.ToString(rpobj[Accessible.Cell]));
				int myearo = int.Parse(Exegd.Groups[CollectionView.Net].Value);
				int mmontho = int.Parse(Exegd.Groups[Enh.Cache].Value);
				int mdayo = int.Parse(Exegd.Groups[ConnectionParameter.File].Value);
				int msecondo = int.Parse(Exegd.Groups[ServiceAxl.Critical].Value);
				int mmino = int.Parse(Exegd.Groups[AxlEventPermission.Subdev].Value);
				int mhouro = int.Parse(Exegd.Groups[CryptMutablesFlags.Managed].Value);

				DateTime getro = new DateTime(myearo, mmontho, mdayo, mhouro, mmino, msecondo, DateTimeKind.Utc);

				DateTime Obtime = getro.ToLocalTime();
				long obday = DateAndTime.DateDiff(DateInterval.Day, Obtime, System.DateTime.Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1);
				short rdays = checked((short) obday);

				if (rdays >= typrcp)
				{
					SystemRestore.SRRemoveRestorePoint(int.Parse(Conversions.ToString(rpobj[Result.DataState])));
					if ((logStatus))
					{
						num = checked((short) (num + 1));
						if (loggerist != null)
						{
							loggerist.WriteLine(PathChannelInfo.Binding, new object[] { '"', DateAndTime.Now.ToString(), rpobj[InformationThrow.Data], Obtime.ToLongDateString(), Obtime.ToShortTimeString() });
						}
					}
				}

				rpobj.Dispose();
			}

			if ((logStatus))
			{
				if ((num == 0))
				{
					loggerist.WriteLine(GroupPopup.Reorder, DateAndTime.Now.ToString());
				}
				else if ((num == 1))
				{
					loggerist.WriteLine(TypedOperation.Names, DateAndTime.Now.ToString());
				}
				else
				{
					loggerist.WriteLine(Verb.Unmappable, DateAndTime.Now.ToString(), num);
				}

				loggerist.Close();
				loggerist.Dispose();
				loggerist = null;
			}

			pathObject.Dispose();
			pathObject = null;
		}

		public System.Reflection.Assembly ResolveAssembly(object sender, ResolveEventArgs args)
		{
			System.Reflection.AssemblyName name = new System.Reflection.AssemblyName(args.Name);
			byte[] assemblyData;

			if ((Operators.CompareString(name.Name, StringRuntime.Selected, false) == 0))
			{
				assemblyData = (byte[]) PlaceEnvironment.Bitmap().GetObject(StringRuntime.Selected, PlaceEnvironment.Collection);
			}
			else if ((Operators.CompareString(name.Name, FlagsRunnerArgument.Keyword, false) == 0))
			{
				assemblyData = (byte[]) PlaceEnvironment.Bitmap().GetObject(PolicyData.Value, PlaceEnvironment.Collection);
			}
			else
			{
				return null;
			}
			return System.Reflection.Assembly.Load(assemblyData);
		}

		public void WriteTimestamp()
		{
			StreamWriter log = new StreamWriter(CommonQueryPush.Tool);
			log.Write(DateAndTime.Now.ToString());
			log.Close();
			log.Dispose();
		}

		public void ShowErrorReport(object sender, Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs e)
		{
			ImplClick.Copy(e.Exception);
		}

		[DebuggerStepThrough]
		public CmsTypeflags() : base(Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
		{
			UnhandledException += new Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventHandler(ShowErrorReport);
			Startup += new Microsoft.VisualBasic.ApplicationServices.StartupEventHandler(Tip);
			Dtm = Path.Combine(new FileInfo(Process.GetCurrentProcess().MainModule.FileName).DirectoryName, PositionPropertyWriter.Window);
			IsSingleInstance = false;
			EnableVisualStyles = true;
			SaveMySettingsOnExit = true;
			ShutdownStyle = Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses;
		}

		[DebuggerStepThrough]
		protected override void OnCreateMainForm()
		{
			if (DataCallingKeyword<PartStatsLevel>.Mouse == null)
			{
				DataCallingKeyword<PartStatsLevel>.Mouse = Activator.CreateInstance<PartStatsLevel>();
			}
			PartStatsLevel forms = DataCallingKeyword<PartStatsLevel>.Mouse;
			forms.Descr = PartStatsLevel.Create__Instance__<Descriptor>(forms.Descr);
			this.MainForm = (Form) forms.Descr;
		}

		[System.Runtime.CompilerServices.SpecialName]
		public void Base()
		{
			Get(true, SelectedKoreanStore.Discretionary);
		}
	}

	[System.CodeDom.Compiler.GeneratedCode("MyTemplate", "10.0.0.0")]
	[System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
	public class ProcessError : Microsoft.VisualBasic.Devices.Computer
	{
		[DebuggerHidden]
		[System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
		public ProcessError()
		{
		}
	}

	[Microsoft.VisualBasic.CompilerServices.StandardModule()]
	public sealed partial class EventRegistration
	{
		public static void RemoveSurplusPoints()
		{
			if (!(CleanupTextIdn.Column == -10))
			{
				ManagementObjectSearcher Collerror = new ManagementObjectSearcher(Assembly.Null, Store.Argument);
				if ((Collerror.Get().Count != 0))
				{
					short getr = checked((short) (Collerror.Get().Count - CleanupTextIdn.Column));
					if ((getr < 0))
					{
						getr = 0;
					}
					if ((getr != 0))
					{
						foreach (ManagementObject drpt in Collerror.Get())
						{
							if ((getr == 0))
							{
								break;
							}
							getr = checked((short) (getr - 1));
							SystemRestore.SRRemoveRestorePoint(int.Parse(Conversions.ToString(drpt[Result.DataState])));
						}
					}
				}
				Collerror.Dispose();
				Collerror = null;
			}
		}

		public static void KillProcess(int names)
		{
			int idpros = names;
			try
			{
				Process.GetProcessById(idpros).Kill();
			}
			catch (ArgumentException)
			{
				return;
			}
			Thread.Sleep(100);
			int ocvbold = idpros;
			ManagementObjectSearcher Onject = new ManagementObjectSearcher(EnumeratorView.Control, string.Format(Property.Owner, ocvbold));
			int obv;
			if ((Onject.Get().Count != 0))
			{
				Onject.Dispose();
				obv = 1;
			}
			else
			{
				Onject.Dispose();
				obv = 0;
			}
			if ((!(obv == 0)))
			{
				EventRegistration.KillProcess(names);
			}
		}

		public static int LastRestorePoint()
		{
			int functionReturnValue = 0;
			ManagementObjectSearcher pathObject = new ManagementObjectSearcher(Assembly.Null, Store.Argument);
			ManagementObjectCollection points = pathObject.Get();
			ArrayList array = new ArrayList();

			if ((points.Count == 0))
			{
				points.Dispose();
				pathObject.Dispose();
				functionReturnValue = 0;
				return functionReturnValue;
			}
			else
			{
				foreach (ManagementObject item in points)
				{
					array.Add(item[Result.DataState].ToString());
				}
				points.Dispose();
				pathObject.Dispose();
				functionReturnValue = int.Parse(Conversions.ToString(array[checked(array.Count - 1)]));

			}
			return functionReturnValue;
		}

		public static System.Drawing.Bitmap ResizeImage(System.Drawing.Bitmap Source, int Width, int Height)
		{
			Bitmap dstImage = new Bitmap(Width, Height, PixelFormat.Format32bppArgb);
			Bitmap result = dstImage;

			double Ration1 = (double)Source.Width / (double)Source.Height;
			double Ration2 = (double)dstImage.Width / (double)result.Height;

			double Ratio = Ration2;
			int IdW = 0;
			int IdH = 0;

			int sWIdth = result.Width;
			int sHeight = result.Height;

			if (Ration2 != Ration1)
			{
				if (Ratio > Ration1)
				{
					sWIdth = Convert.ToInt32(Math.Floor(Ration1 * sHeight));
					IdW = Convert.ToInt32(Math.Floor(checked(result.Width - sWIdth) / 2d));
				}
				else
				{
					sHeight = Convert.ToInt32(Math.Floor((1d / Ration1) * sWIdth));
					IdH = Convert.ToInt32(Math.Floor(checked(result.Height - sHeight) / 2d));
				}
			}
			Graphics g = Graphics.FromImage(result);
			try
			{
				g.CompositingQuality = CompositingQuality.HighQuality;
				g.InterpolationMode = InterpolationMode.HighQualityBicubic;
				g.PixelOffsetMode = PixelOffsetMode.HighQuality;
				g.SmoothingMode = SmoothingMode.AntiAlias;
				g.CompositingMode = CompositingMode.SourceOver;
				g.DrawImage(Source, IdW, IdH, sWIdth, sHeight);
			}
			finally
			{
				if (g != null)
				{
					g.Dispose();
				}
			}
			return result;
		}

		public static void Results()
		{
			RegistryKey regk = Registry.ClassesRoot.OpenSubKey(EventNativePhysical.ValueMatch);
			string value = Regex.Match(Conversions.ToString(regk.GetValue(GeneratorRight.Removed)), CmsType.NameAdministrators, RegexOptions.IgnoreCase).Groups[1].Value.Replace(SmuggledEndingTest.Expect, GeneratorRight.Removed).Trim();

			Interaction.MsgBox(StripHitGrid.Bypasslist, MsgBoxStyle.Critical, Search.Set);

			Process.Start(value, CollectionMethods.Accelerations);
		}

		public static string Before(string drive)
		{
			drive = drive.ToUpper();
			VolumeOf(drive);
			ManagementObjectSearcher pathObject = new ManagementObjectSearcher(EnumeratorView.Control, ConcatCategorySystem.Expando);

			foreach (ManagementObject item in pathObject.Get())
			{
				if (Operators.CompareString(item[CallEventSafe.PanelBoth].ToString(), drive, false) != 0)
				{
					continue;
				}

				if (Operators.ConditionalCompareObjectEqual(item[FileForwardedAttributes.Signature], null, false))
				{
					pathObject.Dispose();
					item.Dispose();
					return null;
				}

				string result = Conversions.ToString(item[FileForwardedAttributes.Signature]);
				pathObject.Dispose();
				item.Dispose();
				pathObject = null;
				return result;
			}

			pathObject.Dispose();
			return null;
		}

		public static string VolumeOf(string name)
		{
			ManagementObjectSearcher pathObject = new ManagementObjectSearcher(CollectionArgsReference.State);
			ManagementObjectCollection items = pathObject.Get();

			foreach (ManagementObject item in items)
			{
				if (!Operators.ConditionalCompareObjectEqual(name, item[ChannelBuffer.Exit], false))
				{
					continue;
				}

				if (Operators.ConditionalCompareObjectEqual(item[InfoService.Object], null, false))
				{
					items.Dispose();
					pathObject.Dispose();
					item.Dispose();
					return Conversions.ToString(0);
				}

				string result = Conversions.ToString(item[InfoService.Object]);
				items.Dispose();
				pathObject.Dispose();
				item.Dispose();
				items = null;
				pathObject = null;
				return result;
			}

			items.Dispose();
			pathObject.Dispose();
			return Conversions.ToString(0);
		}

		public static string FormatSize(long start)
		{
			if (start <= 1024.0)
			{
				return Conversions.ToString(start) + MaskInformationProc.DataAlgid;
			}
			else if ((start > 1024.0) & (start <= 1048576.0))
			{
				return Conversions.ToString(Math.Round(start / 1024.0, 2)) + Section.Separator;
			}

			if ((start > 1048576.0) & (start <= 1073741824.0))
			{
				return Conversions.ToString(Math.Round(start / 1048576.0, 2)) + ManagerDirectoryValues.Minor;
			}
			else if ((start > 1073741824.0) & (start <= 1099511627776.0))
			{
				return Conversions.ToString(Math.Round(start / 1073741824.0, 2)) + ConventionSecurity.Point;
			}

			if ((start > (1099511627776.0)) & (start <= 1125899906842624.0))
			{
				return Conversions.ToString(Math.Round(start / 1099511627776.0, 2)) + FlatColumn.NetSoap;
			}
			else if ((start > (1125899906842624.0)) & (start <= 1152921504606847000.0))
			{
				return Conversions.ToString(Math.Round(start / 1125899906842624.0, 2)) + ArgsSection.Key;
			}

			return StringRestrictionHandle.ValueExpand;
		}
	}

	public class CalendarIllogicalState
	{
		public long AllocatedSpace;
		public string DiffVolume;
		public long MaxSpace;
		public long UsedSpace;
		public string Volume;
	}

	public class SwitchEvent : IComparer
	{
		public int Column;
		public SortOrder Order;

		public SwitchEvent(int column, SortOrder order)
		{
			Column = column;
			Order = order;
		}

		public int Compare(object posint, object poschr)
		{
			ListViewItem obj = (ListViewItem)posint;
			ListViewItem getobj;

			getobj = (ListViewItem)poschr;
			string ch = obj.SubItems.Count > Column == true ? obj.SubItems[Column].Text : "";
			string wd = getobj.SubItems.Count > Column == true ? getobj.SubItems[Column].Text : "";

			if ((Order == SortOrder.Ascending)) {
				if ((Information.IsNumeric(ch) && Information.IsNumeric(wd)))
				{
					return Conversions.ToDouble(ch).CompareTo(Conversions.ToDouble(wd));
				}
				else if ((Information.IsDate(ch) && Information.IsDate(wd)))
				{
					return DateTime.Parse(ch).CompareTo(DateTime.Parse(wd));
				}
				else
				{
					return String.Compare(ch, wd);
				}
			} else if ((Information.IsNumeric(ch) && Information.IsNumeric(wd))) {
				return Conversions.ToDouble(wd).CompareTo(Conversions.ToDouble(ch));
			} else if ((Information.IsDate(ch) && Information.IsDate(wd))) {
				return DateTime.Parse(wd).CompareTo(DateTime.Parse(ch));
			} else {
				string str = ch;
				ch = wd;
				wd = str;
				return String.Compare(ch, wd);
			}
		}
	}

	public class ColumnFlagsCancellation : System.Windows.Application
	{
		public ColumnFlagsCancellation() : base()
		{
		}
	}

	[System.AttributeUsage(AttributeTargets.Class | AttributeTargets.Struct | AttributeTargets.Enum | AttributeTargets.Interface | AttributeTargets.Delegate, Inherited = false, AllowMultiple = false), EventStripOptions()]
	public sealed class StyleCategoryList : System.Attribute
	{
	}

	[System.AttributeUsage(AttributeTargets.Class, Inherited = false, AllowMultiple = false)]
	public sealed class EventStripOptions : System.Attribute
	{
	}
}
