// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: cell validators and their actions.
using System.Collections.ObjectModel;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A rule a cell's value is checked against whenever the value changes in a grid.</summary>
    public abstract partial class CellValidator
    {
        private readonly ValidateActionCollection _actions = new ValidateActionCollection();

        /// <summary>What is done to the cell when the value breaks the rule, and undone when it keeps it.</summary>
        public ValidateActionCollection Actions { get { return _actions; } }

        /// <summary>True when the cell's value keeps the rule.</summary>
        protected internal abstract bool IsValid(Cell cell);
    }

    /// <summary>Something done to a cell whose value broke a validator's rule.</summary>
    public abstract partial class CellValidateAction
    {
        /// <summary>Shows (broken true) or clears (broken false) the action's sign on the cell.</summary>
        protected internal abstract void Notify(Cell cell, bool broken);
    }

    public partial class CellValidatorCollection : Collection<CellValidator>
    {
    }

    public partial class CellValidateActionCollection : Collection<CellValidateAction>
    {
    }

    public abstract partial class Cell
    {
        private CellValidatorCollection _validators;

        /// <summary>The rules checked when the value changes; shared by the template's cell and the grid's clones of it.</summary>
        public CellValidatorCollection Validators { get { return _validators ?? (_validators = new CellValidatorCollection()); } }

        /// <summary>The tip of the error icon shown in the cell (see IconNotify); null when no icon is shown.</summary>
        public string ErrorText { get; internal set; }

        /// <summary>Checks the value against each validator and has its actions show or clear their signs.</summary>
        internal void Validate()
        {
            if (_validators == null) return;
            foreach (CellValidator validator in _validators)
            {
                bool broken = !validator.IsValid(this);
                // A value set is a value committed: the actions for the reasons CellValidating and EndEdit run.
                foreach (CellValidateAction action in validator.Actions)
                    if ((action.DoActionReason & (ValidateReasons.CellValidating | ValidateReasons.EndEdit)) != 0) action.Notify(this, broken);
            }
        }
    }
}
