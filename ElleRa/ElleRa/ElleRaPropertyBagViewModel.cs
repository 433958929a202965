/*
 * Keeps one owner view model's property view models as a writable collection with lookup by code.
 */
using System.Diagnostics.CodeAnalysis;
using DataTranslation.DeviceLayer;
using System.Security.Permissions;

namespace ElleRa
{
    public class ElleRaPropertyBagViewModel : DependencyCollectionBase<ElleRaPropertyViewModel, ElleRaViewModel>
    {
		#region Public Properties
		public override bool IsReadOnly
		{ 
			get 
			{ 
				return false; 
			}
		}
		#endregion
		#region Public Methods
		/// <summary>
		/// Linear scan; the first item whose Code matches wins, and null comes back when none does.
		/// </summary>
		public ElleRaPropertyViewModel GetPropertyByCode(ElleRaCodes c)
		{
			foreach (ElleRaPropertyViewModel vm in this)
			{
				if (vm.Code == c)
				{
					return vm;
				}
			}
			return null;
		}
		#endregion
        public ElleRaPropertyBagViewModel(ElleRaViewModel owner) : base(owner) 
        {
        }
	}
}
