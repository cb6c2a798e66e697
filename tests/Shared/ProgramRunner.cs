using System;
using System.Linq;
using System.Reflection;
using System.Runtime.ExceptionServices;
using System.Windows.Forms;

namespace Elegant.Ui.Tests
{
	/// <summary>
	/// Starts a program as a user does, through its own Main, and drives its main window from
	/// inside the program's message loop; the window is closed when the test is done.
	/// </summary>
	public static class ProgramRunner
	{
		public static void Run<TForm>(Assembly program, Action<TForm> test) where TForm : Form
		{
			Exception error = null;
			bool ran = false;
			DateTime deadline = DateTime.Now.AddSeconds(60);
			Timer timer = new Timer { Interval = 50 };
			timer.Tick += (sender, e) =>
			{
				TForm form = Application.OpenForms.OfType<TForm>().FirstOrDefault(f => f.Visible && Application.MessageLoop);
				if (form == null)
				{
					if (DateTime.Now > deadline)
					{
						timer.Stop();
						error = new TimeoutException("The main window did not show.");
						Application.Exit();
					}
					return;
				}
				timer.Stop();
				try
				{
					Application.DoEvents();
					test(form);
					ran = true;
				}
				catch (Exception ex)
				{
					error = ex;
				}
				finally
				{
					if (!form.IsDisposed)
						form.Close();
				}
			};
			timer.Start();
			MethodInfo main = program.EntryPoint;
			main.Invoke(null, main.GetParameters().Length == 0 ? new object[0] : new object[] { new string[0] });
			timer.Dispose();
			if (error != null)
				ExceptionDispatchInfo.Capture(error).Throw();
			if (!ran)
				throw new InvalidOperationException("The test did not run.");
		}

		/// <summary>The control named <paramref name="name"/> anywhere in <paramref name="parent"/>.</summary>
		public static T Find<T>(System.Windows.Forms.Control parent, string name) where T : System.Windows.Forms.Control
		{
			return (T)parent.Controls.Find(name, true).Single();
		}

		/// <summary>The value of a field of the form, such as a designer-made control.</summary>
		public static T Field<T>(object owner, string name)
		{
			return (T)owner.GetType().GetField(name, BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public).GetValue(owner);
		}

		/// <summary>Raises a mouse event on a control as the user's mouse does.</summary>
		public static void Mouse(System.Windows.Forms.Control control, string onEvent, int x, int y, MouseButtons button = MouseButtons.Left)
		{
			MethodInfo method = typeof(System.Windows.Forms.Control).GetMethod(onEvent, BindingFlags.Instance | BindingFlags.NonPublic);
			method.Invoke(control, new object[] { new MouseEventArgs(button, 1, x, y, 0) });
		}

		/// <summary>Raises Click on a control as the user's click does.</summary>
		public static void Click(System.Windows.Forms.Control control)
		{
			typeof(System.Windows.Forms.Control).GetMethod("OnClick", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(control, new object[] { EventArgs.Empty });
		}
	}
}
