/*
 * Carries a validity flag and a message, optionally with a result object, for callers that check
 * validation outcomes. Factory methods build the common cases. Fields start valid with an empty
 * message, and the constructors overwrite both unless noted.
 */
using System;
using System.Linq;

namespace galnevex.Services.Responses
{
    public class ValidationResult
    {
        public bool IsValid = true;
        public string Message = "";

        public ValidationResult(bool valid, string infoMsg)
        {
            IsValid = valid;
            Message = infoMsg;
        }

        public static ValidationResult ValidResult()
        {
            return new ValidationResult(true, string.Empty);
        }

        public static ValidationResult NotValidResult(string msg)
        {
            return new ValidationResult(false, msg);
        }

        /// <summary>
        /// Errors are joined one per line, e.g. ("a", "b") puts a and b on two lines; no arguments
        /// gives an empty message that is still invalid. A single string argument binds to the
        /// string overload above.
        /// </summary>
        public static ValidationResult NotValidResult(params string[] erros)
        {
            return new ValidationResult(false, string.Join(Environment.NewLine, erros));
        }
    }

    /// <summary>
    /// Representa um resultado de validação com um valor associado que pode ser do tipo solicitado.
    /// </summary>
    /// <typeparam name="T"></typeparam>
    public class ValidationResult<T>
    {
        public T ResultObject { get;set;}
        public bool IsValid = true;
        public string Message = "";

        public ValidationResult(bool valid, string infoMsg, T result)
        {
            IsValid = valid;
            Message = infoMsg;
            ResultObject = result;
        }

        /// <summary>
        /// Only sets ResultObject, so IsValid stays true and Message stays empty from the field
        /// initializers; ValidResult(T) relies on this.
        /// </summary>
        public ValidationResult(T result)            
        {                        
            ResultObject = result;
        }

        public static ValidationResult<T> ValidResult(T result)
        {
            return new ValidationResult<T>(result);
        }

        public static ValidationResult<T> ValidResult(T result, string msg)
        {
            return new ValidationResult<T>(true, msg, result);
        }

        public static ValidationResult<T> NotValidResult(string msg, T result)
        {
            return new ValidationResult<T>(false, msg, result);
        }
    }
}
