namespace galnevex.Services.Responses
{
    /// <summary>
    /// Service call outcome: success flag, message and an HTTP status code that no constructor or
    /// factory here sets, so it stays 0 unless assigned.
    /// </summary>
    public class Result
    {
        public bool Ok { get; set; }
        public string Message { get; set; }
        public int HttpStatusCode { get; set; }

        public Result()
        {

        }

        public Result(bool ok, string msg)
        {
            Ok = ok;
            Message = msg;
        }

        /// <summary>
        /// An empty or null Message prints as "-" so log lines always show the field.
        /// </summary>
        public override string ToString()
        {
            return "Result => Ok: " + Ok + ", Message: " + (string.IsNullOrEmpty(Message) ? "-" : Message);
        }

        /// <summary>
        /// Retorna um Result com sucesso indicado
        /// </summary>
        /// <param name="msg"></param>
        /// <returns></returns>
        public static Result FromOk(string msg)
        {
            return new Result(true, msg);
        }

        /// <summary>
        /// Success with an empty message, not null, so Message is "" here.
        /// </summary>
        public static Result FromOk()
        {
            return FromOk("");
        }

        /// <summary>
        /// Retorna um Result com erro indicado
        /// </summary>
        /// <param name="msg"></param>
        /// <returns></returns>
        public static Result FromError(string msg)
        {
            return new Result(false, msg);
        }

        /// <summary>
        /// Converte o Result padrão em um ValidationResult que é um tipo equivalente usado em alguns pontos do I9.
        /// </summary>
        /// <param name="res"></param>
        /// <returns></returns>
        public static ValidationResult ToValidationResult(Result res)
        {
            return new ValidationResult(res.Ok, res.Message);
        }

        /// <summary>
        /// Obtém um ValidationResult que é um tipo equivalente usado em alguns pontos do I9.
        /// </summary>
        /// <param name="valid">Válido?</param>
        /// <param name="infoMsg">Mensagem</param>
        /// <returns></returns>
        public static ValidationResult ToValidationResult(bool valid, string infoMsg)
        {
            return new ValidationResult(valid, infoMsg);
        }

    }
    /// <summary>
    /// Representa um resultado de serviço com um valor associado que pode ser do tipo solicitado. Sobrescreve o método ToString pra 
    /// facilitar log.
    /// </summary>
    /// <typeparam name="T"></typeparam>
    public class Result<T> : Result
    {
        public T Value { get; set; }
        /// <summary>
        /// Leaves Ok false, Message null and Value default until set.
        /// </summary>
        public Result()
        {

        }

        public Result(bool ok, string msg, T value)
        {
            Ok = ok;
            Message = msg;
            Value = value;
        }

        public override string ToString()
        {
            // A null Value prints as "-"; otherwise its own ToString is used, so complex types log
            // their type name unless they override it.
            return "Result => Ok: " + Ok + ", Message: " + (string.IsNullOrEmpty(Message) ? "-" : Message) + ", Value: " + (Value == null ? "-" : Value.ToString());
        }

        /// <summary>
        /// Retorna um Result com sucesso indicado
        /// </summary>
        /// <param name="msg"></param>
        /// <returns></returns>
        public static Result<T> FromOk(string msg, T value)
        {
            return new Result<T>(true, msg, value);
        }

        public static Result<T> FromOk(T value)
        {
            return FromOk("", value);
        }

        /// <summary>
        /// Retorna um Result com erro indicado
        /// </summary>
        /// <param name="msg"></param>
        /// <returns></returns>
        public static Result<T> FromError(string msg)
        {
            return new Result<T>(false, msg, default(T));
        }

        /// <summary>
        /// Retorna um Result com erro indicado e valor indicado
        /// </summary>
        /// <param name="msg"></param>
        /// <returns></returns>
        public static Result<T> FromError(string msg, T value)
        {
            return new Result<T>(false, msg, value);
        }

        /// <summary>
        /// Converte o Result padrão em um ValidationResult que é um tipo equivalente usado em alguns pontos do I9.
        /// </summary>
        /// <param name="res"></param>
        /// <returns></returns>
        public static ValidationResult<T> ToValidationResult(Result<T> res)
        {
            return new ValidationResult<T>(res.Ok, res.Message, res.Value);
        }

        /// <summary>
        /// Obtém um ValidationResult que é um tipo equivalente usado em alguns pontos do I9.
        /// </summary>
        /// <param name="valid">Válido?</param>
        /// <param name="infoMsg">Mensagem</param>
        /// <returns></returns>
        public static ValidationResult<T> ToValidationResult(bool valid, string infoMsg, T obj)
        {
            return new ValidationResult<T>(valid, infoMsg, obj);
        }

    }
}
