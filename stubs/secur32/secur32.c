/*
 * Stand-in for Windows' secur32.dll, so that Module1's SSPI round runs under Mono on Linux.
 * It is not part of the program. Mono loads it as libsecur32.so for Lib "secur32.dll".
 * Only the five functions Module1 declares, with the layouts it declares, and the token
 * exchange that the manager stand-in understands:
 *   negotiate:    "NTLMSSP" 0x00, 01 00 00 00, user name
 *   challenge:    "NTLMSSP" 0x00, 02 00 00 00, 8 bytes (made by the manager stand-in)
 *   authenticate: "NTLMSSP" 0x00, 03 00 00 00, the challenge's 8 bytes, user name
 * The user name is the environment variable USER (empty when unset).
 */
#include <stdint.h>
#include <stdlib.h>
#include <string.h>

#define SEC_E_OK                0
#define SEC_I_CONTINUE_NEEDED   0x00090312
#define SEC_E_INSUFFICIENT_MEMORY ((int32_t)0x80090300)
#define SEC_E_SECPKG_NOT_FOUND  ((int32_t)0x80090305)
#define SEC_E_INVALID_TOKEN     ((int32_t)0x80090308)

#define SECPKG_CRED_OUTBOUND    2

typedef struct { uintptr_t dwLower, dwUpper; } SecHandle;  /* CredHandle and CtxtHandle */
typedef struct { int32_t cbBuffer, BufferType; void *pvBuffer; } SecBuffer;
typedef struct { int32_t ulVersion, cBuffers; SecBuffer *pBuffers; } SecBufferDesc;

static const unsigned char signature[8] = { 'N', 'T', 'L', 'M', 'S', 'S', 'P', 0 };

/* Allocates signature, message type, extra bytes and the user name into the first output buffer. */
static int32_t put_token(SecBufferDesc *pOutput, unsigned char type, const void *extra, size_t extraLen)
{
    const char *user = getenv("USER") ? getenv("USER") : "";
    size_t userLen = strlen(user);
    size_t len = 12 + extraLen + userLen;
    unsigned char *token = malloc(len);

    if (!token)
        return SEC_E_INSUFFICIENT_MEMORY;
    memcpy(token, signature, 8);
    token[8] = type;
    token[9] = token[10] = token[11] = 0;
    memcpy(token + 12, extra, extraLen);
    memcpy(token + 12 + extraLen, user, userLen);
    pOutput->pBuffers[0].cbBuffer = (int32_t)len;
    pOutput->pBuffers[0].pvBuffer = token;
    return SEC_E_OK;
}

int32_t AcquireCredentialsHandleA(const char *pszPrincipal, const char *pszPackage, uint32_t fCredentialUse,
                                  void *pvLogonID, void *pAuthData, void *pGetKeyFn, void *pvGetKeyArgument,
                                  SecHandle *phCredential, int64_t *ptsExpiry)
{
    if (!pszPackage || (strcmp(pszPackage, "NTLM") != 0 && strcmp(pszPackage, "Negotiate") != 0)
        || !(fCredentialUse & SECPKG_CRED_OUTBOUND))
        return SEC_E_SECPKG_NOT_FOUND;
    phCredential->dwLower = 1;
    phCredential->dwUpper = 0;
    return SEC_E_OK;
}

int32_t InitializeSecurityContextA(SecHandle *phCredential, SecHandle *phContext, const char *pszTargetName,
                                   uint32_t fContextReq, uint32_t Reserved1, uint32_t TargetDataRep,
                                   SecBufferDesc *pInput, uint32_t Reserved2, SecHandle *phNewContext,
                                   SecBufferDesc *pOutput, uint32_t *pfContextAttr, int64_t *ptsExpiry)
{
    const SecBuffer *in;
    const unsigned char *challenge;
    int32_t rc;

    if (!pOutput || pOutput->cBuffers < 1)
        return SEC_E_INVALID_TOKEN;

    /* No context yet: start the exchange with the negotiate token. */
    if (!phContext || (phContext->dwLower == 0 && phContext->dwUpper == 0)) {
        rc = put_token(pOutput, 1, "", 0);
        if (rc != SEC_E_OK)
            return rc;
        phNewContext->dwLower = 1;
        phNewContext->dwUpper = 0;
        return SEC_I_CONTINUE_NEEDED;
    }

    /* A context: the input must be the challenge token. */
    if (!pInput || pInput->cBuffers < 1)
        return SEC_E_INVALID_TOKEN;
    in = &pInput->pBuffers[0];
    challenge = in->pvBuffer;
    if (in->cbBuffer != 20 || !challenge || memcmp(challenge, signature, 8) != 0
        || challenge[8] != 2 || challenge[9] != 0 || challenge[10] != 0 || challenge[11] != 0)
        return SEC_E_INVALID_TOKEN;
    rc = put_token(pOutput, 3, challenge + 12, 8);
    if (rc != SEC_E_OK)
        return rc;
    phNewContext->dwLower = 2;
    phNewContext->dwUpper = 0;
    return SEC_E_OK;
}

int32_t FreeContextBuffer(void *pvContextBuffer)
{
    free(pvContextBuffer);
    return SEC_E_OK;
}

int32_t DeleteSecurityContext(SecHandle *phContext)
{
    return SEC_E_OK;
}

int32_t FreeCredentialsHandle(SecHandle *phCredential)
{
    return SEC_E_OK;
}
