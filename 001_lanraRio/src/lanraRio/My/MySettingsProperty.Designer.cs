using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.CodeDom.Compiler;
using System.ComponentModel.Design;
using System.Diagnostics;
using System.Runtime.Versioning;

namespace lanraRio.My
{
	[DebuggerNonUserCode, StandardModule, HideModuleName]
	internal sealed class MySettingsProperty
	{
		[HelpKeyword("My.Settings")]
		internal static global::lanraRio.Settings Settings
		{
			get
			{
				return global::lanraRio.Settings.Default;
			}
		}
	}
}
