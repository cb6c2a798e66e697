/*
 * A read-only combo box filled with the values of an enum type, either all of them or all but some
 * excluded ones.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using Elegant.Ui;
using System.CodeDom.Compiler;
using System.Drawing.Imaging;
using System.ComponentModel;

namespace Elegant.Ui.Samples.ScribbleSample
{
	internal class EnumComboBox : ComboBox
	{
		public EnumComboBox()
		{
			Editable=false;
		}

		public void InitializeItems(Type enumType)
		{
			// The overload binds all values as a DataSource. The other adds the values one by one,
			// skipping those in excludedValues. Exclusions match only values of the same enum
			// type, compared by value.
			Items.Clear();
			DataSource=Enum.GetValues(enumType);
		}

		public void InitializeItems(Type enumType, params Enum[] excludedValues)
		{
			Items.Clear();
			Array values=Enum.GetValues(enumType);
			List<Enum> exclude=new List<Enum>(excludedValues);

			foreach (Enum value in values)
			{
				if (!exclude.Contains(value))
				{
					Items.Add(value);
				}
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public new ComboBoxItemCollection Items
		{
			get { return base.Items; }
		}
	}
}
