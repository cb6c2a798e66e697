/* Stand-in for the .NET Framework runtime's mscoree.dll (a Windows host library this machine lacks):
   only GetCORSystemDirectory, which gives the runtime folder <root>/Framework64/v4.0.30319/ in a
   64-bit process (<root>/Framework/v4.0.30319/ in a 32-bit one), <root> being the value of the
   environment variable MSCOREE_RUNTIME_ROOT. NgenUtility's .config maps mscoree.dll to this library. */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>

#define E_FAIL ((int32_t)0x80004005)
#define E_INSUFFICIENT_BUFFER ((int32_t)0x8007007A)

/* Writes the runtime folder as UTF-16 into buffer; length gets the characters needed with the
   terminating zero. */
int32_t GetCORSystemDirectory(uint16_t *buffer, int32_t bufferLength, int32_t *length)
{
	const char *root = getenv("MSCOREE_RUNTIME_ROOT");
	char path[4096];
	uint16_t wide[4096];
	int32_t n = 0, i;
	*length = 0;
	if (root == NULL || snprintf(path, sizeof path, "%s/%s/v4.0.30319/", root,
		sizeof(void *) == 8 ? "Framework64" : "Framework") >= (int)sizeof path)
		return E_FAIL;
	for (i = 0; path[i]; )
	{
		unsigned char c = path[i];
		uint32_t code = c < 0x80 ? c : c < 0xE0 ? c & 0x1F : c < 0xF0 ? c & 0x0F : c & 0x07;
		int extra = c < 0x80 ? 0 : c < 0xE0 ? 1 : c < 0xF0 ? 2 : 3;
		for (i++; extra > 0 && path[i]; extra--, i++)
			code = (code << 6) | (path[i] & 0x3F);
		if (code >= 0x10000)
		{
			wide[n++] = (uint16_t)(0xD800 + ((code - 0x10000) >> 10));
			code = 0xDC00 + ((code - 0x10000) & 0x3FF);
		}
		wide[n++] = (uint16_t)code;
	}
	wide[n++] = 0;
	*length = n;
	if (n > bufferLength)
		return E_INSUFFICIENT_BUFFER;
	for (i = 0; i < n; i++)
		buffer[i] = wide[i];
	return 0;
}
